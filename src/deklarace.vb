''' <summary>
''' The chosen language and the one instance of the table and of each panel that the code shares.
''' </summary>
Module deklarace

    Public Enum cAJazyky
        cesky = 1
        anglicky = 2
    End Enum

    Public vybranyJazyk As cAJazyky = cAJazyky.cesky

    Public _cRuleta As New ruleta
    Public _cMartingale As New martingale
    Public _cDalembert As New dalembert
    Public _cVelkyMartingale As New velkyMartingale
    Public _cAntiMantingale As New antiMartingale
    Public _cFibonacci As New fibonacci
    Public _cAntiFibonacci As New antiFibonacci
    Public _cAntiDalembert As New antiDalembert
    Public _cOscar As New oscar
    Public _cdveNahoruDveDolu As New dveNahoruDveDolu
    Public _cPrispejte As New prispejte

    ''' <summary>
    ''' The panels' amounts group thousands with a space, whatever the culture.
    ''' </summary>
    Public ReadOnly tisiceMezerou As New Globalization.NumberFormatInfo With {.NumberGroupSeparator = " "}

    ''' <summary>
    ''' Named in ruleta.prirad_tah; no such panel exists, so this stays Nothing.
    ''' </summary>
    Public _cKralovsky As Object

End Module
