''' <summary>
''' Stakes come from a Fibonacci table indexed by the series counter. A loss moves one step up the
''' table and a win moves two steps down.
''' </summary>
Public Class systemFibonacci : Inherits urciTah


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

    Public hra(6) As barva

    ''' <summary>
    ''' With base 10 the table reads 0, 10, 10, 20, 30, 50, 80 for indexes 0 to 6. Entries are whole
    ''' numbers, held as Double so that a long series does not overflow.
    ''' </summary>
    Private radaFib(1000) As Double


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
    ''' <remarks>jea sucast vynulujvis()</remarks>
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
    '''zavola vznuluser vynulujcenekemp vynulupropr
    ''' </summary>
    ''' <remarks>resetnite všetko, nuluje sa: serieAktualni, serieSazka, serieprifot, CelekemProfit</remarks>
    Public Sub vynulujVse()
        vynulujSerieaktualni()
        vynulujSerieSazka()
        vynulujCelkemProfit()
        vynulujSerieProfit()

    End Sub

    Public Sub vypoctiTah()
        'vynulovanie vsetkeho vyjma hracej suimy (vyhra, pri prehre)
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
    ''' The winning stake is booked first, since both branches below replace it.
    ''' </summary>
    Public Sub vyhra(ByVal barva As Byte)
        'vyhra
        'pripocitanie vyhry
        hra(barva).celkemProfit += hra(barva).serieSazka

        'vytvor radu a nastav hraciu sumi, rada slako vyznau hracie sumi, jedno krat vyhry , potom to prejedu vsetkhk zi zacanku po posleny padnuty krat
        'preto sa prepisuje vzdy kazdy krat ked sa vyolala metoda, lebo hracie sumi mozu byt iné  podla toho ci je to prvá prehra , druha, tretia atd
        ' a ma dlzku ZAKaldnośerie+! z toho dovdo ze prva cina je 0 ktora sa nikdy nepouzije lebo pri poslednej prehre sa vzdy vynluje
        'aj ked aj tato myslienka nie je presna (mal som rad len za deku dat 0 lebo prvý list sa nebude pouzivat aj ked uvedna posledna suiam
        naplnRaduFib(barva)

        'odpocitavanie jednotky serieaktualni

        'ak je vyhra posledna aj tak odpocitam jednu a nastavim hracie sumi na rovnu zakladnej, jedine to nebude nastvenie pred akouokel vyhrou
        If hra(barva).serieAktualni < 3 Then  'nieje to prva, lebo by som nemohol odpocitat 2 jednotky try poslednou padnute,
            'vycvyhre bola posladna vyhra
            hra(barva).serieAktualni = 1
            ' Stepping back two from counter 1 or 2 would leave the table, so the series restarts
            ' instead. The stake here is this bet's own zakladniSazka, not a table entry.
            hra(barva).serieProfit = 0 'vynuluj profit
            hra(barva).serieSazka = hra(barva).zakladniSazka
        Else
            ' ak este vyhra nebola posledna, musi sa odpocitat 2 allebo 3,nasedujuca funkcia sa vkladna robi 2 odpocitania,
            ' ziapisat serieProfit a celkemProfit, ze som stratil kavli padlu hru,
            hra(barva).serieAktualni -= 2
            ' The counter was at least 3, so after stepping back two it is 1 or more. With base
            ' 10, a win at stake 30 on counter 4 adds 30 and sets the next stake to radaFib(2),
            ' which is 10.
            hra(barva).serieProfit += hra(barva).serieSazka ' ked to vyhre padlo ako treti za sebau, dal a pradvej poslednu a zopne vzdy sa uzsgiad je ze doraz na hranice padlu je vyhra odpocitaj2abovie v druhej prehre , i nstlujS hraciu sumi

            'potom hracie sumi sa nastavi na hodnotu z uridka podla serieAkulana- DRHA JE KU TREIBA
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)

        End If


    End Sub

    ''' <summary>
    ''' The table is rebuilt before any read, so a change to the bet's settings applies from the next
    ''' call. With base 10 and ZakladniSerie 5, losses pay 10, 10, 20 and 30 and leave stake 50 on
    ''' counter 5; losing that brings the total to -120 and restarts the series.
    ''' </summary>
    Public Sub prohra(ByVal barva As Byte)
        'pripocitanie prehry
        naplnRaduFib(barva)

        'serieAktualni's by mala byť vyssia prave o jedenkrat ako index listu, na zaciatku sa nastavi na max hodnotu
        ' dojde k upravenu ak sa seriaAktualna zhoduje s indexom= snim aj porovna , v tomto pripade by znamenala zachod a zacatok
        ' odznovu ale ak je serieaktualni>nez index sa nevykona <> uz vynuluj a zacni na zaciatku lebo tie nasledujuce hrazou suimy
        'su nic
        If hra(barva).serieAktualni < hra(barva).ZakladniSerie Then

            'odpocitavanie jednotky serieaktualni, zvysenie a indexu aj hret ak je mensia ako statmx
            'od toho ako je na tom s hraciou sumi, to odpocha a p[ocita z pomocneho listu
            hra(barva).serieAktualni += 1


            '-zapis, odpocitanie hraciej sumi pri odpocitani jednej from serieaktualni
            hra(barva).serieProfit -= hra(barva).serieSazka
            'ziapisat serieProfit a
            hra(barva).celkemProfit -= hra(barva).serieSazka

            ' pripocitat a ulozit suimu na naasledujuce obdobie , tento spovoduje ze lebo vyhrala pripocita sa vsetko delic suime dopokla
            ' vycerpu vsetky prostrediesta a kedze si pouzivam funkciu ktora vytvori zoznam od 1 do listu na funkcni jak len 1, s vstupne hodnota
            ' je to jedno lebo zo zoznamu sa opera iba posedny prvok
            hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)

        Else
            'posledna prehra zackaj od zaciatok vynuluj profti, a sazku nastav na rovnu ocakavanej prehre
            If hra(barva).serieAktualni < 2 Then  '1 ktorá zavše zustáva
                'vynuluj serieAktualni  lebo barva dojda posledny krat
                hra(barva).serieAktualni = 1
                hra(barva).serieProfit = 0    'zakladnaSazka
                hra(barva).celkemProfit -= hra(barva).serieSazka   'zapiatst zakladna sazka, posledna prehra
                ' Back on counter 1, the stake is radaFib(1), this bet's rounded base. The
                ' branch below does the same.
                ' serieProfit is cleared, so this loss shows only in celkemProfit.
                hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
            Else
                'posledna prehra zackaj od zaciatok vynuluj profti, a sazku nastav na rovnu ocakavanej prehre
                'serieaktualni, zpis poslednej prehari celkemProfit,
                hra(barva).serieAktualni = 1   'vynuluj serieAktualni pomocou ktorej sa nacitava aktualna uroven
                hra(barva).serieProfit = 0 'nastav serieProfit na rovnu zakladnaSazka lebo posledna prehra bola ten isty a to ze 
                hra(barva).celkemProfit -= hra(barva).serieSazka  'pripocitanu ku celkemProfit na posledna prehra
                hra(barva).serieSazka = radaFib(hra(barva).serieAktualni)
            End If
        End If

    End Sub


    ''' <summary>
    ''' vytvori pole do 1985 kedze navratova hodnota definovana podla listu ako taka moze mat len asi 36 alebo v rozsahu<s.c. tj o jedna viac -- od 0 >
    ''' </summary>
    ''' <param name="barva">aby som pri pocua vobecnosti vedel ktorim sa postupne idem prave zaoberat teda tiez menit</param>
    ''' <remarks>pri pocuate vyvinu list od 0 po 35, v pripade ze by nahodu mala barv1 id1-35 a zkladu seriu by bola 21</remarks>
    Public Sub naplnRaduFib(ByVal barva As Byte)

        'vytvor rudu ktorá bude obsahova vsetky celky a vysledki tzn. Vzorce
        Dim i As Byte

        'prvi prvok zoznamu (nikdy nepouzite teda nastavy sa na 0 
        radaFib(0) = 0
        ' Both callers pass the bet they settle, so its table is built from its own zakladniSazka
        ' and ZakladniSerie. CInt rounds halves to the even whole number, so a base of 2.5 gives 2.
        radaFib(1) = CInt(hra(barva).zakladniSazka)  ' hracie sumi na zazitaku



        ' A ZakladniSerie below 2 fills only entries 0 and 1. Entry n is the base times the nth
        ' Fibonacci number, which can pass Integer's range (index 28 with base 9999).
        For i = 2 To hra(barva).ZakladniSerie
            radaFib(i) = radaFib(i - 1) + radaFib(i - 2)

        Next

    End Sub
End Class
