''' <summary>
''' Raises the stake by one zakladniSazka only after two losses in a row, and lowers it by one only
''' after two wins in a row. dolu and nahoru hold the first half of such a pair.
''' </summary>
Public Class systemDveNahoruDveDolu : Inherits urciTah


    ''' <summary>
    ''' Being a Structure, elements have to be changed through hra(i) directly, since a copy would
    ''' not write back.
    ''' </summary>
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

        '''<additinal member>

        '''velmi dolezita premenna ktra urcuje ci bola posledna pohra alebo vyhra, tuto systemovu v rozhodovacom algoritme
        Public nahoru As Boolean

        'velmi dolezita premenna ktra urcuje ci bola posledna pohra alebo vyhra, tuto systemovu v rozhodovacom algoritme
        Public dolu As Boolean

    End Structure

    ''' <summary>
    ''' Only indexes 0 to 5 are used; the seventh slot keeps its defaults, and nahoruDolu skips it
    ''' as well.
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
    ''' všetkým hráčom nastaví sérioprofit na  0
    ''' </summary>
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
    ''' nastavuje vsetkym hracom nahoru a dolu na false
    ''' </summary>
    Public Sub nahoruDolu()

        Dim i As Byte = 0

        While (i <= 5)
            hra(i).nahoru = False
            hra(i).dolu = False

            i += 1
        End While

    End Sub

    ''' <summary>
    '''zavola sa vnluj1 vynulujsesri1, vynulujcelkemprofot, vynulupro1, nahruodlu
    ''' </summary>
    ''' <remarks>resetnite všetko, nuluje sa: serieAktualni, serieSazka, serieprifot, CelekemProfit, NaHoru,Dolu</remarks>
    Public Sub vynulujVse()
        ' Clearing the flags keeps a pending loss or win of the last game from pairing with the
        ' first result of the next one. zakladniSazka and ZakladniSerie are kept and must be set
        ' beforehand.
        vynulujSerieaktualni()
        vynulujSerieSazka()
        vynulujCelkemProfit()
        vynulujSerieProfit()
        nahoruDolu()
    End Sub


    ''' <summary>
    ''' Every spin settles all six bets. All lose on zero; otherwise each pair splits into one win
    ''' and one loss.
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

    Public Sub vyhra(ByVal barva As Byte)
        'vyhra

        'pripocitanie vyhry
        hra(barva).celkemProfit += hra(barva).serieSazka

        'kotrola toho ci je to dva krat po sebe vyhrana 
        hra(barva).dolu = False
        ' dolu has just been cleared, so a loss, a win and a loss never count as two losses. This
        ' test passes only while nahoru is still set from an earlier win; a first win just sets
        ' it.
        If (hra(barva).nahoru = True) Then 'ak este nikdy pred vyhrou nebola pohra,, 
            'znehodni ze bola

            hra(barva).nahoru = False ' ak uz bolo nahoru a je vyhra, vees druhy krat = urob vsetko

            'vynulovanie toho co sa uplatni ak barva padne dvakart po sebe 
            'a ak je v rade prehra a druhy krat po sebe vyhra

            'aslebo serie Aktualni  je 1 alebo v argumente 1 
            If (hra(barva).serieAktualni <= 1) Then

                'vynulovanie zvysku udajov
                hra(barva).serieAktualni = 1
                ' With the counter at 1 the stake is already at the base, so the pair of wins only
                ' restarts the series.
                hra(barva).serieProfit = 0
                hra(barva).serieSazka = hra(barva).zakladniSazka

            Else
                'allebo ak nie je 1 tak to vsetko odpocitaj

                'odpocitavanie jednotky serieAktualni, dekrement I- med 1-99
                'ODPOCÍTAVANIE hraciej sumi a suimu hraca reová serieProit ( to suma z vyhrami) sa musi odpocitat 
                'suma vyhier v serii, lebo sa odpocitala len od serieSazka vypocatena pri procedure prehra, ak uplatnit tuto akciu 
                'tak sa tato hodnota  pripta opat ku tej odpocitanej pri prehre ktor indulovala vjeku atpocitajumu, preo posledna odpocitania 
                'vuku suime a potom suimu a vatni vyhier znasedu vo metode exitBox ale na opcny od ky obnav smy celkova hodnotuCelkemPeofoit
                '(lebo tam nesu tieto odpocotat operacie ale inde)
                hra(barva).serieAktualni = hra(barva).serieAktualni - 1

                'zapis do listu serieProfit hraciej sumi
                hra(barva).serieProfit += hra(barva).serieSazka
                'ak je to jedna z poslednych, co plno vyhral , urobi aby to jedno clovek nemoh ceim iným nahradi
                hra(barva).serieSazka -= hra(barva).zakladniSazka
            End If


        Else ' ak ide o vyhru jedna, iba zapsta ze sa nasmer padlo

            ' The stake stays as it was until the next result decides whether this was the first
            ' of two wins.
            hra(barva).nahoru = True

        End If


    End Sub


    Public Sub prohra(ByVal barva As Byte)
        'prehra

        'ak je to prehra prvi krat v tejto sérií
        'serieAktualni's by mala byť vyssia prave o jedenkrat ako index listu, na zaciatku sa nastavi na max hodnotu
        ' dojde k upravenu ak sa seriaAktualna zhoduje s indexom= snim aj porovna , v tomto pripade by znamenala zachod a zacatok
        ' odznovu ale ak je serieaktualni>nez index sa nevykona <> uz vynuluj a zacni na zaciatku lebo tie nasledujuce hrazou suimy
        'su nic
        If hra(barva).serieAktualni < hra(barva).ZakladniSerie Then
            'zapis suimy do teoretickej pokladined odpis
            'odpocitavanie hraciej sumi
            hra(barva).serieProfit -= hra(barva).serieSazka
            'pripocitanie prehraniej sume 
            hra(barva).celkemProfit -= hra(barva).serieSazka
            'znehodnodni vystup kde sa pri padnutý nahoru nasledovanim DOLU vypocatav dalsia sazka
            hra(barva).nahoru = False
            'dalsi pad na toto = vysledok dve po zopnoly = nahore a doly, vypocitaj sazu podla toho 
            If (hra(barva).dolu = True) Then
                'kedže sa v lise padlo nasmer nahore a dofule vupota sa suuma dalsiej vyhry,len ok v lise druhno padne nasmer 
                'ale nezabuda oak ním uz dolu
                hra(barva).dolu = False
                ' Second loss in a row, so the counter advances once per two losses. With base 10
                ' and ZakladniSerie 3, four losses pay 10, 10, 20 and 20, for a total of -60, and
                ' leave stake 30 on counter 3.
                hra(barva).serieSazka += hra(barva).zakladniSazka

                'vybrusenie chyby s cislom dva
                hra(barva).serieAktualni += 1
            Else
                'ak je  to pad nahore ktory je prvi ktory chce vypocitat sumu prislušeho padu 
                hra(barva).dolu = True
            End If
        Else
            'vynuluj , vypsat vystup , vypocitaj dalsiu hracu sumu
            'ska sa spreveidliva k vyssie spomenutya procedure a prohre zavislosti od nahore a doly????
            hra(barva).celkemProfit -= hra(barva).serieSazka
            ' At the cap the stake goes back to the base whatever the flags say, yet dolu still
            ' toggles, so the pairing of losses carries across the restart. This loss reaches
            ' celkemProfit only, and serieProfit is cleared only when the loss completes a pair.
            ' Like any loss, it ends a pending win.
            hra(barva).serieSazka = hra(barva).zakladniSazka
            hra(barva).serieAktualni = 1
            hra(barva).nahoru = False


            'vypocitaj čo sa urobi ak je v serií poslädná prehra   a dolu
            If (hra(barva).dolu = True) Then
                hra(barva).dolu = False

                hra(barva).serieProfit = 0
            Else
                hra(barva).dolu = True



            End If

        End If

    End Sub

End Class
