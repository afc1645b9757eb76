''' <summary>
''' Doubles the stake after each loss and returns to the base on any win, so a win anywhere in the
''' series recovers its losses plus one base.
''' </summary>
Public Class systemMartingale : Inherits urciTah


    Public Structure barva
        '''<premenné pre jednotlive barvy>

        ''' <summary>
        ''' akutjálna sázka a naposled sázka v sérií ( jediná rozdielna výška)
        ''' </summary>
        ''' <remarks>nemenit nastaveniu</remarks>
        Public serieSazka As Single

        ''' <summary>
        ''' celkovy profit za celu hru
        ''' </summary>
        ''' <remarks>nemenit nastaveniu</remarks>
        Public celkemProfit As Single

        ''' <summary>
        ''' profit v sérií
        ''' </summary>
        ''' <remarks>nemenit nastaveniu</remarks>
        Public serieProfit As Single

        ''' <summary>
        ''' zakladní sázka aj pri vyhre aj na zaciatku hry 
        ''' </summary>
        ''' <remarks>nicim sa nemania ale sa zasadzuju pred zaciatkom</remarks>
        Public zakladniSazka As Single

        ''' <summary>
        ''' maximálna dlzka serie (s ktorou ratame) , nemali by sme robi serie dlhšie ako je zásob
        ''' </summary>
        ''' <remarks>nastavuje sa pred zaciatkom hry</remarks>
        Public ZakladniSerie As Byte

        ''' <summary>
        ''' hodnota barvy a index na urcenie danej barvy v pomocnom poli
        ''' </summary>
        Public serieAktualni As Byte

    End Structure

    ''' <summary>
    ''' Only indexes 0 to 5 are used.
    ''' </summary>
    Public hra(6) As barva

    ''' <summary>
    ''' vynuluj vsetky jednotky len pre tento system
    ''' </summary>
    Public Sub vynulujSerieaktualni()

        'vynuluj serieAktualni
        hra(barvaSuda).serieAktualni = 1
        hra(barvaLicha).serieAktualni = 1
        hra(barvaCerna).serieAktualni = 1
        hra(barvaCervena).serieAktualni = 1
        hra(barvaNizka).serieAktualni = 1
        hra(barvaVysoka).serieAktualni = 1


    End Sub

    ''' <summary>
    ''' naastavý všetkým hráča na začiatku výšku jeho okulovej sázki
    ''' </summary>
    Public Sub vynulujSerieSazka()
        'vynuluj serieSazka
        hra(barvaSuda).serieSazka = hra(barvaSuda).zakladniSazka
        hra(barvaLicha).serieSazka = hra(barvaLicha).zakladniSazka
        hra(barvaCerna).serieSazka = hra(barvaCerna).zakladniSazka
        hra(barvaCervena).serieSazka = hra(barvaCervena).zakladniSazka
        hra(barvaNizka).serieSazka = hra(barvaNizka).zakladniSazka
        hra(barvaVysoka).serieSazka = hra(barvaVysoka).zakladniSazka

    End Sub

    ''' <summary>
    ''' všetkým hráčom nastaví profip na  0
    ''' </summary>
    Public Sub vynulujCelkemProfit()
        'vynuluj CelkemProfit
        hra(barvaSuda).celkemProfit = 0
        hra(barvaLicha).celkemProfit = 0
        hra(barvaCerna).celkemProfit = 0
        hra(barvaCervena).celkemProfit = 0
        hra(barvaNizka).celkemProfit = 0
        hra(barvaVysoka).celkemProfit = 0
    End Sub

    ''' <summary>
    ''' všetkým hráčom nastaví profip na  0
    ''' </summary>
    ''' <remarks>je sucast vynulujvis()</remarks>
    Public Sub vynulujSerieProfit()
        'vynuluj SerieProfit
        hra(barvaSuda).serieProfit = 0
        hra(barvaLicha).serieProfit = 0
        hra(barvaCerna).serieProfit = 0
        hra(barvaCervena).serieProfit = 0
        hra(barvaNizka).serieProfit = 0
        hra(barvaVysoka).serieProfit = 0

    End Sub

    ''' <summary>
    '''vola vsnluj1 vynulujseerieokr vunulisk
    ''' </summary>
    ''' <remarks>resetnite všetko, nuluje sa: serieAktualni, serieSazka, serieprifot, CelekemProfit</remarks>
    Public Sub vynulujVse()
        ' zakladniSazka must be set beforehand, since vynulujSerieSazka copies it into the stake.
        vynulujSerieaktualni()
        vynulujSerieSazka()
        vynulujCelkemProfit()
        vynulujSerieProfit()

    End Sub

    ''' <summary>
    ''' Settles all six bets. All lose on zero; otherwise each pair splits into one win and one
    ''' loss.
    ''' </summary>
    Public Sub vypoctiTah()
        Const JE As Boolean = True
        'vynulovanie vsetkeho vyjma hracej suimy (vyhra, pri prehre)
        If (jeNula()) Then
            prohra(barvaCerna)
            prohra(barvaCervena)
            prohra(barvaSuda)
            prohra(barvaLicha)
            prohra(barvaNizka)
            prohra(barvaVysoka)
        Else
            Select Case jeCerna()
                Case Not JE
                    prohra(barvaCerna)
                    vyhra(barvaCervena)
                Case JE
                    vyhra(barvaCerna)
                    prohra(barvaCervena)
            End Select
            'cerna
            Select Case jeSude()
                Case Not JE
                    prohra(barvaSuda)
                    vyhra(barvaLicha)
                Case JE
                    vyhra(barvaSuda)
                    prohra(barvaLicha)
            End Select
            'liche

            '1-18
            Select Case jeNizka()
                Case Not JE
                    prohra(barvaNizka)
                    vyhra(barvaVysoka)
                Case JE
                    vyhra(barvaNizka)
                    prohra(barvaVysoka)
            End Select
            '19-36
        End If
    End Sub

    ''' <summary>
    ''' Every win ends the series. With base 10, losses of 10, 20 and 40 leave a total of -70, and a
    ''' win at stake 80 brings it to +10.
    ''' </summary>
    Public Sub vyhra(ByVal barva As Byte)
        'tato sa vola len ak pri odpocitabi padne vyhra
        'VRATENIE porazenej ZAKLADNEJ barvy, pre akutualnu hru, servycuju sa po vyhre dava sa do tatici

        'vynuluj serieAktualni
        hra(barva).serieAktualni = 1
        'vynuluj profit, nastav hraciu sumi rovnu zakladnej
        hra(barva).serieProfit = 0

        'pripocitanie vyhry
        hra(barva).celkemProfit += hra(barva).serieSazka

        ' The stake is reset only after celkemProfit has read the winning stake.
        hra(barva).serieSazka = hra(barva).zakladniSazka    'rozšahni hracu sazku na sucet vsetkych sutam naranajuce,aby bola rovna uvedenej navracanej hodnote

    End Sub

    ''' <summary>
    ''' The stake doubles only while the counter is below ZakladniSerie, so the largest stake is
    ''' zakladniSazka times 2 to the power ZakladniSerie - 1, and losing it restarts the series. A
    ''' Single stake beyond about 3.4E+38 becomes Infinity rather than raising an error.
    ''' </summary>
    Public Sub prohra(ByVal barva As Byte)
        'pripocitanie prehry

        'serieAktualni's by mala byť vyssia prave o jedenkrat ako index listu, na zaciatku sa nastavi na max hodnotu
        ' dojde k upravenu ak sa seriaAktualna zhoduje s indexom= snim aj porovna , v tomto pripade by znamenala zachod a zacatok
        ' odznovu ale ak je serieaktualni>nez index sa nevykona <> uz vynuluj a zacni na zaciatku lebo tie nasledujuce hrazou suimy
        'su nic
        If hra(barva).serieAktualni < hra(barva).ZakladniSerie Then

            'znahodnodnenie profit pri sutime
            hra(barva).serieProfit -= hra(barva).serieSazka

            'pripocitanie prehraniej sume pre celkemprofit
            hra(barva).celkemProfit -= hra(barva).serieSazka

            'vynasobenie hracej sumi krat dva
            hra(barva).serieSazka *= 2

            'zvysit index serie o jednu
            hra(barva).serieAktualni += 1

        Else
            '- zaber prie posledna prehra = vynuluj a narana od zaciatku all zaber teoreticky p0rofit
            hra(barva).serieAktualni = 1
            'zapis do prehraniche sumi
            hra(barva).celkemProfit -= hra(barva).serieSazka ' uz by mala by naranana suma prehrach sérii

            ' serieProfit is cleared, not charged, so this last loss shows only in celkemProfit.
            hra(barva).serieProfit = 0  'nastav profit na prveu prehr, lebo keby som to nakstenial pred zacatkmo viakou mohlo nastat na druh prehru ze naudje vrhatil

            'nastav hraciu sumi rovnu zakladnej
            hra(barva).serieSazka = hra(barva).zakladniSazka

        End If

    End Sub

End Class
