''' <summary>
''' Checks for a newer version by downloading a text file from the address in souborNaWWW to the
''' local path in SouborSVerzi, reading fixed-position fields from it and comparing its version text
''' with VerzeJakaMaByt. Those three properties must be set before zjistiAktualizaci, whose results
''' are then read through the read-only properties. The last launch date is kept in
''' My.Settings.PosledniSpusteni, loaded by the constructor and overwritten by
''' PosledniSPusteniDnesniDatum.
''' </summary>
Public Class Aktualizace1

    Dim m_verze As String
    Dim m_nacistWWW As Byte
    Dim m_generujMin As Byte
    Dim m_generujMax As Byte
    Dim m_aktualizaceJe As Boolean
    Dim m_aktualizaceNelzeZjistit As Boolean
    Dim m_posledniSPusteni As Date

    Dim m_verzeJakaMaByt As String
    Dim m_souborSVerzi As String
    Dim m_souborNaWWW As String

    ReadOnly Property nacistWWW() As Byte
        Get
            Return m_nacistWWW
        End Get
    End Property

    ReadOnly Property generujMin() As Byte
        Get
            Return m_generujMin
        End Get
    End Property


    ReadOnly Property generujMax() As Byte
        Get
            Return m_generujMax
        End Get
    End Property

    ReadOnly Property aktualizaceJe() As Boolean
        Get
            Return m_aktualizaceJe
        End Get
    End Property

    ReadOnly Property aktualizaceNelzeZjistit() As Boolean
        Get
            Return m_aktualizaceNelzeZjistit
        End Get
    End Property

    ReadOnly Property posledniSpusteni() As Date
        Get
            Return m_posledniSPusteni
        End Get
    End Property

    Property VerzeJakaMaByt() As String
        Get
            Return m_verzeJakaMaByt
        End Get
        Set(ByVal _m_verzeJakaMaByt As String)
            m_verzeJakaMaByt = _m_verzeJakaMaByt
        End Set
    End Property

    Property SouborSVerzi() As String
        Get
            Return m_souborSVerzi
        End Get
        Set(ByVal _m_souborSVerzi As String)
            m_souborSVerzi = _m_souborSVerzi
        End Set
    End Property

    Property souborNaWWW() As String
        Get
            Return m_souborNaWWW
        End Get
        Set(ByVal _m_souborNaWWW As String)
            m_souborNaWWW = _m_souborNaWWW
        End Set
    End Property

    ReadOnly Property verzeJakaJeAktualni() As String
        Get
            Return m_verze
        End Get
    End Property

    Public Sub PosledniSPusteniDnesniDatum()
        ' CStr here and CDate in the constructor are the pair that stores and reads the date back;
        ' posledniSpusteni keeps the value loaded at construction, not this one.
        My.Settings.PosledniSpusteni = CStr(Now.Date)
    End Sub

    Public Sub New()
        ' Until zjistiAktualizaci runs, aktualizaceJe reports an update as available.
        m_aktualizaceJe = True
        m_aktualizaceNelzeZjistit = False
        m_posledniSPusteni = CDate(My.Settings.PosledniSpusteni)
    End Sub

    Public Sub zjistiAktualizaci()
        Dim _strObsah As String
        Try
            ' DownloadFile will not overwrite an existing file, so a leftover copy is removed
            ' first; a failed delete, such as when no file exists, is ignored.
            My.Computer.FileSystem.DeleteFile(m_souborSVerzi)
        Catch ex As Exception

        End Try

        Try


            My.Computer.Network.DownloadFile(m_souborNaWWW, m_souborSVerzi)
            _strObsah = My.Computer.FileSystem.ReadAllText(m_souborSVerzi)
            ' Fixed layout: characters 0-3 version, 5 nacistWWW, 6-7 generujMax, 8 generujMin,
            ' with 4 skipped; "1.05x1203" gives "1.05", 1, 20 and 3. Text under nine characters or
            ' a non-digit field throws into the Catch.
            m_verze = _strObsah.Substring(0, 4)
            m_nacistWWW = CByte(_strObsah.Substring(5, 1))
            m_generujMax = CByte(_strObsah.Substring(6, 2))
            m_generujMin = CByte(_strObsah.Substring(8, 1))

            ' Exact string match only; any other version text, older or newer, counts as an
            ' update.
            If m_verze = m_verzeJakaMaByt Then
                m_aktualizaceJe = False
            Else
                m_aktualizaceJe = True
            End If

            My.Computer.FileSystem.DeleteFile(m_souborSVerzi)

        Catch ex As Exception
            ' Whatever the user answers, End then terminates the process, so these flags are set
            ' just before it stops.
            m_aktualizaceNelzeZjistit = True
            m_aktualizaceJe = False
            If MsgBox("Nepodařilo se zjistit aktualizaci," & vbNewLine & "přejít na stránku www.ruleta-systemy.example", MsgBoxStyle.YesNo, "Nelze zjistit aktualizaci") = MsgBoxResult.Yes Then
                Process.Start("http://ruleta-systemy.example")
                End
            End If
            End
        End Try

    End Sub
End Class
