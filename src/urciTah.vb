''' <summary>
''' Base of every systemX class: holds the drawn number and tells which even-money bets it wins.
''' The bet constants are the hra indexes: 0 red, 1 black, 2 odd, 3 even, 4 for 1-18, 5 for 19-36.
''' </summary>
Public Class urciTah

    Public Const barvaCervena As Byte = 0
    Public Const barvaCerna As Byte = 1
    Public Const barvaLicha As Byte = 2
    Public Const barvaSuda As Byte = 3
    Public Const barvaNizka As Byte = 4
    Public Const barvaVysoka As Byte = 5

    ''' <summary>
    ''' The drawn number, 0 to 36.
    ''' </summary>
    Public tah As Byte

    Public Function jeNula() As Boolean
        Return tah = 0
    End Function

    ''' <summary>
    ''' Black numbers of European roulette; zero is neither black nor red.
    ''' </summary>
    Public Function jeCerna() As Boolean
        Select Case tah
            Case 2, 4, 6, 8, 10, 11, 13, 15, 17, 20, 22, 24, 26, 28, 29, 31, 33, 35
                Return True
            Case Else
                Return False
        End Select
    End Function

    Public Function jeSude() As Boolean
        Return tah Mod 2 = 0
    End Function

    Public Function jeNizka() As Boolean
        Return tah >= 1 And tah <= 18
    End Function

End Class
