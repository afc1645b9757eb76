''' <summary>
''' Runs six independent even-money bets side by side. Each keeps its own stake, series counter and
''' profits. A loss raises the stake by one zakladniSazka and a win lowers it by one.
''' </summary>
Public Class systemDalembert : Inherits urciTah
    ''' <summary>
    ''' Being a Structure, each element has to be changed through hra(i) itself, because changing a
    ''' copy held in a local would not reach the array.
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
        ''' aktualna serie padnutí danej barvy (ratano od 1)
        ''' </summary>
        Public serieAktualni As Byte
    End Structure

    ''' <summary>
    ''' Seven slots, of which only 0 to 5 are used. Index 0 wins when jeCerna() is false and 1 when
    ''' it is true. 2 and 3 follow jeSude() the same way. 4 wins when jeNizka() is true and 5 when
    ''' it is false.
    ''' </summary>
    Public hra(6) As barva

    ''' <summary>
    ''' vynuluje aktualnú pozíciu v rade všetkých hráčov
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
    ''' <remarks>je to súčasť vynulujVse()</remarks>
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
    ''' zalavy všetkých hráčov na začitektoch, reset hry do začiatku, zatiaľ nijaká hra nemnohla začať
    ''' </summary>
    ''' <remarks>zvkláda sa z vynulujsérioakutalnu,SerieSazka, , CelkemProfit a serieProfit())</remarks>
    Public Sub vynulujVse()
        ' zakladniSazka and ZakladniSerie are kept. zakladniSazka has to be set before this call,
        ' because vynulujSerieSazka copies it into the stake.
        vynulujSerieaktualni()
        vynulujSerieSazka()
        vynulujCelkemProfit()
        vynulujSerieProfit()
    End Sub


    ''' <summary>
    ''' Settles all six bets for one spin. On zero every bet loses; otherwise each pair gets one win
    ''' and one loss. The order inside a pair does not matter, since each call touches only its own
    ''' index.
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
    ''' pripocitana vyhra, ky padne barva
    ''' </summary>
    ''' <remarks>pripocitana vyhra, ky padne barva</remarks>
    Public Sub vyhra(ByVal barva As Byte)
        'pripocitanie vyhry
        hra(barva).celkemProfit += hra(barva).serieSazka

        'odpocitavanie jednotky serieAktuali a ak je už 0 vynulovanie profit serie  nastavenie hracej sumi pre hráča  atd
        If hra(barva).serieAktualni < 2 Then  '1 ktorá zavše zustáva
            'vynuluj serieAktualni pomocou ktorej sa nacitava aktualna uroven
            hra(barva).serieAktualni = 1
            'vynuluj SerieProfit a hrazou suimu nastav na rvotne tj zakladnu
            hra(barva).serieProfit = 0
            hra(barva).serieSazka = hra(barva).zakladniSazka
        Else
            ' Reached only with the counter at 2 or more, so it never goes below 1.
            hra(barva).serieAktualni = hra(barva).serieAktualni - 1
            'serieSazka,SerieProfit, +=pred serieAktualnanimunulením
            hra(barva).serieProfit += hra(barva).serieSazka
            ' serieProfit took the stake before it shrinks. With base 10, a win at stake 30 on
            ' counter 3 adds 30 to both profits and leaves stake 20 on counter 2.
            hra(barva).serieSazka -= hra(barva).zakladniSazka
        End If
    End Sub

    ''' <summary>
    '''pripocitana prehra, ky padne barva
    ''' </summary>
    Public Sub prohra(ByVal barva As Byte)
        ' pripocítanie scaty,

        'serieAktualni's by mala byť vyssia prave o jedenkrat ako index listu, na zaciatku sa nastavi na max hodnotu
        ' dojde k upravenu ak sa seriaAktualna zhoduje s indexom= snim aj porovna , v tomto pripade by znamenala zachod a zacatok
        ' odznovu ale ak je serieaktualni>nez index sa nevykona <> uz vynuluj a zacni na zaciatku lebo tie nasledujuce hrazou suimy
        'su nic
        If hra(barva).serieAktualni < hra(barva).ZakladniSerie Then
            'odpocitavanie jednotky serieaktualni,
            hra(barva).serieAktualni = hra(barva).serieAktualni + 1

            'ziapisat serieProfit a
            hra(barva).serieProfit -= hra(barva).serieSazka
            ' The stake rises only while the counter is below ZakladniSerie, so a series has at
            ' most ZakladniSerie - 1 raises. With base 10 and ZakladniSerie 3, losses of 10 and 20
            ' leave stake 30 on counter 3, and losing that too brings the total to -60 and
            ' restarts at 10.
            hra(barva).celkemProfit -= hra(barva).serieSazka
            ' pripocitat a ulozit suimu na naasledujuce obdobie
            hra(barva).serieSazka += hra(barva).zakladniSazka
        Else

            'posledna prehra zackaj od zaciatok vynuluj profti, a sazku nastav na rovnu ocakavanej prehre
            If hra(barva).serieAktualni < 2 Then  '1 ktorá zavše zustáva
                'vynuluj serieAktualni  lebo barva dojda posledny krat
                hra(barva).serieAktualni = 1
                ' The branch below does the same. The last loss reaches celkemProfit only,
                ' serieProfit is dropped, and play restarts at counter 1 with the base stake.
                hra(barva).serieProfit = 0    'zakladnaSazka
                hra(barva).celkemProfit -= hra(barva).serieSazka   'zapiatst zakladna sazka, posledna prehra
                hra(barva).serieSazka = hra(barva).zakladniSazka

            Else
                'posledna prehra zackaj od zaciatok vynuluj profti, a sazku nastav na rovnu ocakavanej prehre
                'serieaktualni, zpis poslednej prehari celkemProfit,
                hra(barva).serieAktualni = 1   'vynuluj serieAktualni pomocou ktorej sa nacitava aktualna uroven
                hra(barva).serieProfit = 0 'nastav serieProfit na rovnu zakladnaSazka lebo posledna prehra bola ten isty a to ze 
                hra(barva).celkemProfit -= hra(barva).serieSazka  'pripocitanu ku celkemProfit na posledna prehra
                hra(barva).serieSazka = hra(barva).zakladniSazka    'rozšahni hracu sazku na sucet vsetkych sutam naranajuce,aby bola rovna uvedenej navracanej hodnote

            End If
        End If

    End Sub


End Class
