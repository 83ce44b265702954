' Holds the logged-in user's identity, password, display and printing preferences, rights and
' settings, and moves them between this object, a cloud user service and an encrypted per-user
' file on disk. ValidateUser_Cloud asks the service to check login and password, unpacks the
' returned bytes into a DataSet and copies its User, UserRights and UserSettings tables into the
' properties. If the service cannot be reached, it falls back to XMLUserLoad, and on either
' success it hands the DataSet to XMLUserSave, which writes the file on a thread-pool thread.
' ValidateUser_POS_UpLogin runs the same check without the disk fallback and fills only identity,
' admin flag and rights. SaveUserParcijalno_Cloud sends a subset of the preferences back to the
' service as a one-row table.
Imports System.IO
Imports System.Xml.XPath
Imports DevExpress.XtraEditors

''' <summary>
''' Implements IDisposable, but Dispose has no cleanup work, so a Using block around an instance
''' only sets the disposed flag.
''' </summary>
Public Class classUser
    Implements IDisposable


    ''' <summary>
    ''' Filled from the USERID column as text; it is also the prefix of the settings keys read in
    ''' ValidateUser_Cloud and part of the local file name tblUser_&lt;UserID&gt;.usr.
    ''' </summary>
    Private myUserID As String
    Public Property UserID() As String
        Get
            Return myUserID
        End Get
        Set(ByVal Value As String)
            myUserID = Value
        End Set
    End Property

    Private myIme As String
    Public Property Ime() As String
        Get
            Return myIme
        End Get
        Set(ByVal Value As String)
            myIme = Value
        End Set
    End Property

    Private myPrezime As String
    Public Property Prezime() As String
        Get
            Return myPrezime
        End Get
        Set(ByVal Value As String)
            myPrezime = Value
        End Set
    End Property

    Private myLogin As String
    Public Property Login() As String
        Get
            Return myLogin
        End Get
        Set(ByVal Value As String)
            myLogin = Value
        End Set
    End Property


    ''' <summary>
    ''' Holds the password in encrypted form, except that an empty or null value set through the
    ''' False path is stored unchanged.
    ''' </summary>
    Private myPassword As String
    ''' <summary>
    ''' The Boolean index picks the direction. Reading with True returns the decrypted text, and
    ''' reading with False returns the stored encrypted text. Writing with True stores the value as
    ''' already encrypted, and writing with False encrypts it first. As the default property,
    ''' user(True) is the same as user.Password(True).
    ''' </summary>
    Default Public Property Password(ByVal Enkriptovan As Boolean) As String
        Get
            If Enkriptovan Then
                Return modPomocneFunkcije.DecryptString(myPassword)
            Else
                Return myPassword
            End If
        End Get
        Set(ByVal Value As String)
            If Enkriptovan Then
                myPassword = Value
            Else
                ' Empty or null input skips EncryptString, so a cleared password is stored as that
                ' same empty or null value.
                If String.IsNullOrEmpty(Value) Then
                    myPassword = Value
                Else
                    myPassword = modPomocneFunkcije.EncryptString(Value)
                End If
            End If
        End Set
    End Property

    Private myZvuk As Boolean
    Public Property Zvuk() As Boolean
        Get
            Return myZvuk
        End Get
        Set(ByVal Value As Boolean)
            myZvuk = Value
        End Set
    End Property

    Private myIsAdmin As Boolean
    Public Property IsAdmin() As Boolean
        Get
            Return myIsAdmin
        End Get
        Set(ByVal Value As Boolean)
            myIsAdmin = Value
        End Set
    End Property

    Private myNacinPrintanja As Short
    Public Property NacinPrintanja() As Short
        Get
            Return myNacinPrintanja
        End Get
        Set(ByVal Value As Short)
            myNacinPrintanja = Value
        End Set
    End Property

    Private myDefOznaka As Short
    Public Property DefOznaka() As Short
        Get
            Return myDefOznaka
        End Get
        Set(ByVal Value As Short)
            myDefOznaka = Value
        End Set
    End Property

    Private myDefSifra As Short
    Public Property DefSifra() As Short
        Get
            Return myDefSifra
        End Get
        Set(ByVal Value As Short)
            myDefSifra = Value
        End Set
    End Property

    Private myMemo As Short
    Public Property Memo() As Short
        Get
            Return myMemo
        End Get
        Set(ByVal Value As Short)
            myMemo = Value
        End Set
    End Property

    Private myDefDok As Short
    Public Property DefDok() As Short
        Get
            Return myDefDok
        End Get
        Set(ByVal Value As Short)
            myDefDok = Value
        End Set
    End Property

    Private myPrikazPorezInfo As Boolean
    Public Property PrikazPorezInfo() As Boolean
        Get
            Return myPrikazPorezInfo
        End Get
        Set(ByVal Value As Boolean)
            myPrikazPorezInfo = Value
        End Set
    End Property

    Private myPrikazPopustInfo As Boolean
    Public Property PrikazPopustInfo() As Boolean
        Get
            Return myPrikazPopustInfo
        End Get
        Set(ByVal Value As Boolean)
            myPrikazPopustInfo = Value
        End Set
    End Property

    Private myPrikazRokInfo As Boolean
    Public Property PrikazRokInfo() As Boolean
        Get
            Return myPrikazRokInfo
        End Get
        Set(ByVal Value As Boolean)
            myPrikazRokInfo = Value
        End Set
    End Property

    Private myPrikazMasaZapreminaInfo As Boolean
    Public Property PrikazMasaZapreminaInfo() As Boolean
        Get
            Return myPrikazMasaZapreminaInfo
        End Get
        Set(ByVal Value As Boolean)
            myPrikazMasaZapreminaInfo = Value
        End Set
    End Property

    Private myPrikazZapreminaInfo As Boolean
    Public Property PrikazZapreminaInfo() As Boolean
        Get
            Return myPrikazZapreminaInfo
        End Get
        Set(ByVal Value As Boolean)
            myPrikazZapreminaInfo = Value
        End Set
    End Property

    Private myPrikazPrimaoca As Boolean
    Public Property PrikazPrimaoca() As Boolean
        Get
            Return myPrikazPrimaoca
        End Get
        Set(ByVal Value As Boolean)
            myPrikazPrimaoca = Value
        End Set
    End Property

    Private myPrikazDodatniOpis As Boolean
    Public Property PrikazDodatniOpis() As Boolean
        Get
            Return myPrikazDodatniOpis
        End Get
        Set(ByVal Value As Boolean)
            myPrikazDodatniOpis = Value
        End Set
    End Property

    Private myPrikazSerBrojevi As Boolean
    Public Property PrikazSerBrojevi() As Boolean
        Get
            Return myPrikazSerBrojevi
        End Get
        Set(ByVal Value As Boolean)
            myPrikazSerBrojevi = Value
        End Set
    End Property

    Private myPrikazNetoFaktura As Boolean
    Public Property PrikazNetoFaktura() As Boolean
        Get
            Return myPrikazNetoFaktura
        End Get
        Set(ByVal Value As Boolean)
            myPrikazNetoFaktura = Value
        End Set
    End Property

    Private myNacinUnosaKalkulacija As Short
    Public Property NacinUnosaKalkulacija() As Short
        Get
            Return myNacinUnosaKalkulacija
        End Get
        Set(ByVal Value As Short)
            myNacinUnosaKalkulacija = Value
        End Set
    End Property

    Private myTopRekordi As Integer
    Public Property TopRekordi() As Integer
        Get
            Return myTopRekordi
        End Get
        Set(ByVal Value As Integer)
            myTopRekordi = Value
        End Set
    End Property

    Private myPrintPoGrupama As Boolean
    Public Property PrintPoGrupama() As Boolean
        Get
            Return myPrintPoGrupama
        End Get
        Set(ByVal Value As Boolean)
            myPrintPoGrupama = Value
        End Set
    End Property

    Private myPrintBarkodovi As Boolean
    Public Property PrintBarkodovi() As Boolean
        Get
            Return myPrintBarkodovi
        End Get
        Set(ByVal Value As Boolean)
            myPrintBarkodovi = Value
        End Set
    End Property

    ''' <summary>
    ''' ValidateUser_Cloud first writes the year to the global gUserGodina and then copies it here.
    ''' </summary>
    Private myUserGodina As Short
    Public Property UserGodina() As Short
        Get
            Return myUserGodina
        End Get
        Set(ByVal Value As Short)
            myUserGodina = Value
        End Set
    End Property

    Private myIsGrupa As Short
    Public Property IsGrupa() As Short
        Get
            Return myIsGrupa
        End Get
        Set(ByVal Value As Short)
            myIsGrupa = Value
        End Set
    End Property

    Private myUnosPoKataloskom As Boolean
    Public Property UnosPoKataloskom() As Boolean
        Get
            Return myUnosPoKataloskom
        End Get
        Set(ByVal Value As Boolean)
            myUnosPoKataloskom = Value
        End Set
    End Property

    Private myAutoProtuGK As Boolean
    Public Property AutoProtuGK() As Boolean
        Get
            Return myAutoProtuGK
        End Get
        Set(ByVal Value As Boolean)
            myAutoProtuGK = Value
        End Set
    End Property

    ''' <summary>
    ''' Replaced as a whole by each validation call, built from the UserRights table of the returned
    ''' DataSet.
    ''' </summary>
    Private myUserRights As colUserRights
    Public Property UserRights() As colUserRights
        Get
            Return myUserRights
        End Get
        Set(ByVal Value As colUserRights)
            myUserRights = Value
        End Set
    End Property

    ''' <summary>
    ''' Set only by ValidateUser_Cloud; keys have the form UserID|SveForme|Name, e.g.
    ''' 17|SveForme|AutoProtuGK for UserID 17.
    ''' </summary>
    Private myUserSettings As colUserSettings
    Public Property UserSettings() As colUserSettings
        Get
            Return myUserSettings
        End Get
        Set(ByVal Value As colUserSettings)
            myUserSettings = Value
        End Set
    End Property

#Region "Rad sa bazom - UPDATE, SELECT"

    ''' <summary>
    ''' Vrijednosti izabranih polja SaveUser formi spašava u tabelu
    ''' </summary>
    ''' <returns>Vraća string da li ima problema u komunikaciji sa serverom</returns>
    ''' <remarks></remarks>
    Friend Function SaveUserParcijalno_Cloud() As String

        ' Filled by the service call and returned as is; if the call throws before filling it, the
        ' caller gets an empty string and the exception is reported only through
        ' GlobalServiceMessage.
        Dim strProblem As String = String.Empty

        ' A client is created per call and signs in with the global auto-login credentials at the
        ' address GetManagementURI gives for CloudKorisnici.
        Using xws As New LineWin.lorneTra.Cloud.Korisnici.CloudKorisniciClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New System.ServiceModel.EndpointAddress(GetManagementURI("CloudKorisnici"))

            Dim myDS As New DataSet
            ' The service receives these column names; the PrintNetoFaktura column carries the
            ' PrikazNetoFaktura property value.
            Dim dt1 As New DataTable
            dt1.Columns.Add("UserID", GetType(String))
            dt1.Columns.Add("TopRekordi", GetType(Integer))
            dt1.Columns.Add("UserGodina", GetType(Short))
            dt1.Columns.Add("Zvuk", GetType(Boolean))
            dt1.Columns.Add("NacinUnosaKalkulacija", GetType(Short))
            dt1.Columns.Add("DefDok", GetType(Short))
            dt1.Columns.Add("DefOznaka", GetType(Short))
            dt1.Columns.Add("Memo", GetType(Short))
            dt1.Columns.Add("PrikazPopustInfo", GetType(Boolean))
            dt1.Columns.Add("PrikazMasaZapreminaInfo", GetType(Boolean))
            dt1.Columns.Add("PrikazPrimaoca", GetType(Boolean))
            dt1.Columns.Add("PrikazDodatniOpis", GetType(Boolean))
            dt1.Columns.Add("PrikazRokInfo", GetType(Boolean))
            dt1.Columns.Add("PrikazSerBrojevi", GetType(Boolean))
            dt1.Columns.Add("PrikazPorezInfo", GetType(Boolean))
            dt1.Columns.Add("PrintPoGrupama", GetType(Boolean))
            dt1.Columns.Add("PrintBarkodovi", GetType(Boolean))
            dt1.Columns.Add("PrintNetoFaktura", GetType(Boolean))
            Dim dr1 As DataRow

            dr1 = dt1.NewRow
            ' The row is filled through GetUser rather than Me, so it reflects whatever object
            ' GetUser returns.
            dr1("UserID") = GetUser.UserID
            dr1("TopRekordi") = GetUser.TopRekordi
            dr1("UserGodina") = GetUser.UserGodina
            dr1("Zvuk") = GetUser.Zvuk
            dr1("NacinUnosaKalkulacija") = GetUser.NacinUnosaKalkulacija
            dr1("DefDok") = GetUser.DefDok
            dr1("DefOznaka") = GetUser.DefOznaka
            dr1("Memo") = GetUser.Memo
            dr1("PrikazPopustInfo") = GetUser.PrikazPopustInfo
            dr1("PrikazPorezInfo") = GetUser.PrikazPorezInfo
            dr1("PrikazMasaZapreminaInfo") = GetUser.PrikazMasaZapreminaInfo
            dr1("PrikazPrimaoca") = GetUser.PrikazPrimaoca
            dr1("PrikazDodatniOpis") = GetUser.PrikazDodatniOpis
            dr1("PrikazRokInfo") = GetUser.PrikazRokInfo
            dr1("PrikazSerBrojevi") = GetUser.PrikazSerBrojevi
            dr1("PrintPoGrupama") = GetUser.PrintPoGrupama
            dr1("PrintBarkodovi") = GetUser.PrintBarkodovi
            dr1("PrintNetoFaktura") = GetUser.PrikazNetoFaktura
            dt1.Rows.Add(dr1)
            myDS.Tables.Add(dt1)

            Try
                ' strProblem is passed for the service to fill with a problem text, and that text
                ' becomes the return value.
                xws.SAveUserParcijalno(myDS, strProblem)
                xws.Close()
            Catch ex As Exception
                ' Abort is used instead of Close after a failure, because closing a faulted
                ' channel can itself throw.
                xws.Abort()
                GlobalServiceMessage("classUser-SaveUserParcijalno", ex.ToString)
            End Try

        End Using

        Return strProblem

    End Function

    ''' <summary>
    ''' Provjerava korisnika na cloudu (ako cloud nije dostupan, na lokalnom disku) i puni objekat njegovim podacima
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function ValidateUser_Cloud(ByVal userName As String, ByVal newPassword As String, ByVal zaFirmu As String) As Short

        ' Starts at 2, the success code; a failed call lowers it to 4, a reported code sets 1 or
        ' 0, and the local-file path resets it to 2.
        Dim errOut As Short = 2

        ' The client is not in a Using block; after the Try it is aborted whenever it did not
        ' reach the Closed state, which covers every failed call.
        Dim xws As New LineWin.lorneTra.Cloud.Korisnici.CloudKorisniciClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New System.ServiceModel.EndpointAddress(GetManagementURI("CloudKorisnici"))

        Dim ds As DataSet
        Dim strProblem As String = String.Empty
        Dim bytesKorisnik As Byte() = Nothing
        Try
            ' The service checks login and password itself and either returns the user's data as
            ' compressed bytes or puts a code or message into strProblem.
            bytesKorisnik = xws.GetUserByUserNameWPasswordCheck(userName, newPassword, strProblem)
            xws.Close()
        Catch ex As ServiceModel.CommunicationException
            ' Every exception type gives the same result: code 4 and an empty problem text, which
            ' routes the flow into the local-file fallback below.
            errOut = 4
            strProblem = String.Empty
        Catch ex As Net.WebException
            errOut = 4
            strProblem = String.Empty
        Catch ex As Exception
            errOut = 4
            strProblem = String.Empty
        End Try
        If xws.State <> System.ServiceModel.CommunicationState.Closed Then xws.Abort()

        ' A non-blank problem text wins over any data. Codes "1" and "0" map to messages 18 and 17
        ' and to return values 1 and 0. Any other text is shown as is, and the return value stays
        ' 2 with nothing loaded.
        If Not String.IsNullOrWhiteSpace(strProblem) Then
            If strProblem = "1" Then ' Korisnik ne postoji
                errOut = 1
                ErrorMessage(LR(18, -1))
            ElseIf strProblem = "0" Then
                errOut = 0
                ErrorMessage(LR(17, -1))
            Else
                ErrorMessage(strProblem)
            End If
        Else
            ' Reached only after an exception, since each catch sets 4 and clears the problem
            ' text.
            If errOut = 4 Then
                ' nema ga na cloudu
                ds = XMLUserLoad(userName, newPassword)
                ' Nothing means no local file matched both the login and the password.
                If ds Is Nothing Then
                    ' nema ga na lokalu
                    errOut = 4
                    ErrorMessage(LR(2739, -1))
                    ValidateUser_Cloud = errOut
                    Exit Function
                End If
                ' Found in the local copy: the login succeeds as from the cloud.
                errOut = 2
            ElseIf bytesKorisnik IsNot Nothing Then
                ' The service answered without a problem text; UnZip_MS_HDD turns the bytes into
                ' the DataSet whose User, UserRights and UserSettings tables are read below.
                Dim msKorisnik As New IO.MemoryStream(bytesKorisnik)
                If msKorisnik.Length > 0 Then
                    ds = UnZip_MS_HDD(msKorisnik)
                Else
                    ' nema bytes-a
                    errOut = 4
                    ErrorMessage(LR(2739, -1))
                    ValidateUser_Cloud = errOut
                    Exit Function
                End If
            Else
                ' No exception, no problem text and no bytes is treated like an unreachable
                ' service: code 4 and message 2739, but the local file is not tried.
                errOut = 4
                ErrorMessage(LR(2739, -1))
                ValidateUser_Cloud = errOut
                Exit Function
            End If
            ' Vrati ga nazad u objekat
            Me.UserID = ds.Tables("User").Rows(0).Item("USERID").ToString
            Me.Ime = ds.Tables("User").Rows(0).Item("US_IME").ToString
            Me.Prezime = ds.Tables("User").Rows(0).Item("US_PREZIME").ToString
            Me.Login = userName
            Dim kriptovanPass As String = ds.Tables("User").Rows(0).Item("US_PASSWORD").ToString
            ' The stored value is already encrypted, so it is set through the True path, which
            ' skips EncryptString.
            Me.Password(True) = kriptovanPass
            ' These Boolean and Short properties take the column values as Object and rely on
            ' implicit conversion.
            Me.Zvuk = ds.Tables("User").Rows(0).Item("US_ZVUK")
            Me.IsAdmin = ds.Tables("User").Rows(0).Item("US_ADMIN")
            Me.NacinPrintanja = ds.Tables("User").Rows(0).Item("US_NACINPRINTANJA")
            Me.DefSifra = ds.Tables("User").Rows(0).Item("US_DEFSIFRA")
            Me.DefOznaka = ds.Tables("User").Rows(0).Item("US_DEFOZNAKA")
            Me.Memo = ds.Tables("User").Rows(0).Item("US_MEMO")
            Me.DefDok = ds.Tables("User").Rows(0).Item("US_DEFDOK")
            Me.PrikazPorezInfo = ds.Tables("User").Rows(0).Item("US_PRIKAZPOREZINFO")
            Me.PrikazPopustInfo = ds.Tables("User").Rows(0).Item("US_PRIKAZPOPUSTINFO")
            Me.PrikazRokInfo = ds.Tables("User").Rows(0).Item("US_PRIKAZROKINFO")
            ' US_PRIKAZMASAINFO feeds PrikazMasaZapreminaInfo; PrikazZapreminaInfo is not set by
            ' this method.
            Me.PrikazMasaZapreminaInfo = ds.Tables("User").Rows(0).Item("US_PRIKAZMASAINFO")
            Me.PrikazPrimaoca = ds.Tables("User").Rows(0).Item("US_PrikazPrimaoca")
            Me.PrikazDodatniOpis = ds.Tables("User").Rows(0).Item("US_PRIKAZDODATNIOPIS")
            Me.PrikazSerBrojevi = ds.Tables("User").Rows(0).Item("US_PRIKAZSERBROJEVI")
            Me.PrikazNetoFaktura = ds.Tables("User").Rows(0).Item("US_PRIKAZNETOFAKTURA")
            Me.PrintPoGrupama = ds.Tables("User").Rows(0).Item("US_PRINTPOGRUPAMA")
            Me.PrintBarkodovi = ds.Tables("User").Rows(0).Item("US_PRINTBARKODOVI")
            Me.NacinUnosaKalkulacija = ds.Tables("User").Rows(0).Item("US_NACINUNOSAKALKULACIJE")
            Me.TopRekordi = ds.Tables("User").Rows(0).Item("US_TOPREKORDI")
            ' The year goes to the global gUserGodina first and is then mirrored into this object.
            gUserGodina = ds.Tables("User").Rows(0).Item("US_USERGODINA")
            Me.UserGodina = gUserGodina
            Me.IsGrupa = ds.Tables("User").Rows(0).Item("US_ISGRUPA")
            ' Preuzmi i čitaj User Rights
            Me.UserRights = classUserRights.UserRights_Col_iz_DataTable(ds.Tables("UserRights"))
            ' Preuzmi i čitaj User Settings
            Me.UserSettings = classUserSettings.UserSettings_Col_iz_DT(ds.Tables("UserSettings"))

            Try
                ' For UserID 17 the key is 17|SveForme|UnosKataloski. The lookup goes through
                ' GetUser, and any failure, such as a missing key, leaves the flag False.
                Me.UnosPoKataloskom = GetUser.UserSettings(GetUser.UserID & "|SveForme|UnosKataloski").Value1
            Catch ex As Exception
                Me.UnosPoKataloskom = False
            End Try
            Try
                ' Same lookup and False fallback as above, for the AutoProtuGK setting.
                Me.AutoProtuGK = GetUser.UserSettings(GetUser.UserID & "|SveForme|AutoProtuGK").Value1
            Catch ex As Exception
                Me.AutoProtuGK = False
            End Try

            ' Both the cloud path and the local-file path rewrite the local copy; the write runs
            ' on a pool thread, so this method returns before the file is written.
            XMLUserSave(ds)

        End If
        ValidateUser_Cloud = errOut

    End Function

    ''' <summary>
    ''' Ucitava podatke o useru iz HDD
    ''' </summary>
    Private Function XMLUserLoad(ByVal proslijedjeniUserName As String, ByVal proslijedjeniPassword As String) As DataSet

        ' Replaced by each file read; the method returns Nothing unless a file matched.
        Dim ds As New DataSet
        ' The folder is gMyDocFolder followed by the firm GUID, the same place _XMLUserSave writes
        ' to.
        Dim userNameFolder As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID)
        Dim stdIn As New IO.DirectoryInfo(userNameFolder)

        Dim strUFromXML As String = String.Empty
        Dim strKeyUFromXML As String
        Dim pronadjen As Boolean = False
        ' Each tblUser_*.usr file of the firm is tried in the order GetFiles returns them, and the
        ' first one whose login and password match is returned.
        For Each fi As IO.FileInfo In stdIn.GetFiles("tblUser_*.usr")

            strUFromXML = IO.File.ReadAllText(fi.FullName)
            ' In the layout _XMLUserSave writes, the first 8 characters are the key, and the rest
            ' is the ciphertext decrypted with that key.
            strKeyUFromXML = strUFromXML.Substring(0, 8)
            strUFromXML = strUFromXML.Substring(8)
            strUFromXML = DecryptString(strUFromXML, strKeyUFromXML)
            '' pretvaramo string u memory stream pa onda u dataset

            Dim someByteArray = System.Text.Encoding.UTF8.GetBytes(strUFromXML)
            Dim ms = New System.IO.MemoryStream(someByteArray)

            ds = New DataSet
            ' ReadSchema restores the column types stored by WriteXml with WriteSchema, so
            ' ValidateUser_Cloud gets typed Boolean and Short values.
            ds.ReadXml(ms, XmlReadMode.ReadSchema)

            ' The stored password is decrypted with the one-argument DecryptString and compared
            ' with the typed one; And evaluates both comparisons.
            If (proslijedjeniUserName = ds.Tables("User").Rows(0).Item("US_LOGIN")) And (proslijedjeniPassword = DecryptString(ds.Tables("User").Rows(0).Item("US_PASSWORD"))) Then
                pronadjen = True
                Exit For
            End If

        Next

        If Not pronadjen Then
            Return Nothing
        End If

        Return ds

    End Function

    ''' <summary>
    ''' Hands the DataSet to a thread-pool worker so the caller does not wait for encryption and the
    ''' disk write; the worker uses this same DataSet object, so it should not be changed after the
    ''' call.
    ''' </summary>
    Private Sub XMLUserSave(ByVal xDS As DataSet)
        Threading.ThreadPool.QueueUserWorkItem(AddressOf _XMLUserSave, xDS)
    End Sub

    ''' <summary>
    ''' Serialises the DataSet with its schema, encrypts it, puts the key in front and writes it to
    ''' the user's file.
    ''' </summary>
    Private Sub _XMLUserSave(ByVal xDS As DataSet)

        Dim tempMS As New IO.MemoryStream
        ' WriteSchema is needed because XMLUserLoad reads with ReadSchema.
        xDS.WriteXml(tempMS, XmlWriteMode.WriteSchema)

        ' Rewinds the stream so the reader starts at the first byte of the XML just written.
        tempMS.Position = 0
        Dim myStreamReader As New StreamReader(tempMS)
        Dim settingsXMLEncr As String = myStreamReader.ReadToEnd()

        Dim keyToSave As String = String.Empty
        ' keyToSave goes in empty and is then placed in front of the ciphertext; XMLUserLoad
        ' splits off the first eight characters as the key, so this prefix must have exactly that
        ' length.
        settingsXMLEncr = EncryptString(settingsXMLEncr, keyToSave)
        settingsXMLEncr = keyToSave & settingsXMLEncr

        If Not myStreamReader Is Nothing Then
            myStreamReader.Close()
        End If
        myStreamReader.Dispose()

        If Not tempMS Is Nothing Then
            tempMS.Close()
        End If
        tempMS.Dispose()

        ' For UserID 17 the name is tblUser_17.usr in the firm folder, so each login overwrites
        ' that user's single copy.
        Dim strFileUser As String = gMyDocFolder & gFirmaGUID & "\" & "tblUser_" & GetUser.UserID & ".usr"

        ' Starts as the local clock and is replaced by the server date from GetSQLDate when that
        ' call succeeds.
        Dim dtTrenutniSQLDateTime As DateTime = Now
        Try
            dtTrenutniSQLDateTime = GetSQLDate()
        Catch ex As Exception
            dtTrenutniSQLDateTime = Now
        End Try
        Try
            Folder_Structure()
            IO.File.WriteAllText(strFileUser, settingsXMLEncr)
            System.Threading.Thread.Sleep(1)
            ' After writing, the file's last-write time is set to that date.
            System.IO.File.SetLastWriteTime(strFileUser, dtTrenutniSQLDateTime)
        Catch ex As Exception
            ' A write failure is only reported; the login that queued the save has already
            ' returned.
            GlobalServiceMessage("classUser-XMLUserSave", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Provjerava korisnika na cloudu za prijavu na POS i puni osnovne podatke i prava korisnika
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function ValidateUser_POS_UpLogin(ByVal userName As String, ByVal lozinkA As String) As Short

        ' Uses the same status codes as ValidateUser_Cloud, except that an unreachable service
        ' returns 4 at once, with no local-file fallback.
        Dim errOut As Short = 2

        Dim xws As New LineWin.lorneTra.Cloud.Korisnici.CloudKorisniciClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New System.ServiceModel.EndpointAddress(GetManagementURI("CloudKorisnici"))

        Dim ds As DataSet
        Dim strProblem As String = String.Empty
        Dim bytesKorisnik As Byte() = Nothing
        Try
            ' The same service check as in ValidateUser_Cloud, with the POS password.
            bytesKorisnik = xws.GetUserByUserNameWPasswordCheck(userName, lozinkA, strProblem)
            xws.Close()
        Catch ex As ServiceModel.CommunicationException
            errOut = 4
            strProblem = String.Empty
        Catch ex As Net.WebException
            errOut = 4
            strProblem = String.Empty
        Catch ex As Exception
            errOut = 4
            strProblem = String.Empty
        End Try
        If xws.State <> System.ServiceModel.CommunicationState.Closed Then xws.Abort()

        If Not String.IsNullOrWhiteSpace(strProblem) Then
            If strProblem = "1" Then ' Korisnik ne postoji
                errOut = 1
                ErrorMessage(LR(18, -1))
            ElseIf strProblem = "0" Then
                errOut = 0
                ErrorMessage(LR(17, -1))
            Else
                ErrorMessage(strProblem)
            End If
        Else
            ' Without a local fallback, any exception ends here with code 4 and message 2739.
            If errOut = 4 Then
                ' nema ga na cloudu
                errOut = 4
                ErrorMessage(LR(2739, -1))
                ValidateUser_POS_UpLogin = errOut
                Exit Function

            ElseIf bytesKorisnik IsNot Nothing Then
                Dim msKorisnik As New IO.MemoryStream(bytesKorisnik)
                If msKorisnik.Length > 0 Then
                    ds = UnZip_MS_HDD(msKorisnik)
                Else
                    ' nema bytes-a
                    errOut = 4
                    ErrorMessage(LR(2739, -1))
                    ValidateUser_POS_UpLogin = errOut
                    Exit Function
                End If
            Else
                errOut = 4
                ErrorMessage(LR(2739, -1))
                ValidateUser_POS_UpLogin = errOut
                Exit Function
            End If
            ' Vrati ga nazad u objekat
            Me.UserID = ds.Tables("User").Rows(0).Item("USERID").ToString
            Me.Ime = ds.Tables("User").Rows(0).Item("US_IME").ToString
            Me.Prezime = ds.Tables("User").Rows(0).Item("US_PREZIME").ToString
            Me.Login = userName
            Dim kriptovanPass As String = ds.Tables("User").Rows(0).Item("US_PASSWORD").ToString
            Me.Password(True) = kriptovanPass
            Me.IsAdmin = ds.Tables("User").Rows(0).Item("US_ADMIN")

            Me.UserRights = classUserRights.UserRights_Col_iz_DataTable(ds.Tables("UserRights"))


        End If
        ValidateUser_POS_UpLogin = errOut

    End Function

#End Region

#Region "IDisposable Support"
    ''' <summary>
    ''' Set on the first Dispose call so later calls do nothing.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Neither branch has anything to release; the only effect is setting the flag.
        If Not Me.disposedValue Then
            If disposing Then

            End If

        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' Suppresses finalisation for this instance after the explicit dispose.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
