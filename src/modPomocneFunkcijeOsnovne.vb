Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Configuration
Imports System.Reflection
Imports System.ServiceModel

Partial Module modPomocneFunkcije

#Region " Jezik "

    Private mJezikTekstovi As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private mJezikUcitan As String = Nothing

    ''' <summary>
    ''' Tekst iz tablice jezika koju imenuje gLanguage. Pozicija je mjesto znaka "&amp;" (precica) u
    ''' tekstu; -1 (ili True) znaci bez precice. Kljuc kojeg tablica nema vraca se kao tekst.
    ''' </summary>
    Friend Function LR(ByVal Kljuc As Object, Optional ByVal Pozicija As Object = -1) As String
        Dim sKljuc As String = NullToPrazno(Kljuc).Trim
        If mJezikUcitan Is Nothing OrElse Not String.Equals(mJezikUcitan, NazivJezika(), StringComparison.OrdinalIgnoreCase) Then
            RefreshColJezici()
        End If

        Dim tekst As String = Nothing
        SyncLock mJezikTekstovi
            If Not mJezikTekstovi.TryGetValue(sKljuc, tekst) Then tekst = Nothing
        End SyncLock
        If tekst Is Nothing Then Return sKljuc

        If Pozicija IsNot Nothing AndAlso Not TypeOf Pozicija Is String AndAlso IsNumeric(Pozicija) Then
            Dim iPoz As Integer = CInt(Pozicija)
            If iPoz >= 0 AndAlso iPoz <= tekst.Length Then tekst = tekst.Insert(iPoz, "&")
        End If
        Return tekst
    End Function

    Private Function NazivJezika() As String
        If String.IsNullOrEmpty(gLanguage) Then Return "Bosanski"
        Return gLanguage
    End Function

    ''' <summary>
    ''' Ucitava tablicu jezika koju imenuje gLanguage (Bosanski, Hrvatski, English, SrpskiSCG,
    ''' SrpskiBiH, Turkce) iz My.Resources.
    ''' </summary>
    Friend Sub RefreshColJezici()
        Dim jezik As String = NazivJezika()
        Dim podaci As Byte() = Nothing
        Try
            podaci = TryCast(My.Resources.ResourceManager.GetObject(jezik, My.Resources.Culture), Byte())
        Catch ex As Exception
            podaci = Nothing
        End Try
        UcitajJezik(podaci)
        mJezikUcitan = jezik
    End Sub

    ''' <summary>
    ''' Puni tekstove iz tablice jezika (DataSet u XML-u: prva tablica, prva kolona kljuc, druga
    ''' tekst). Prazna ili necitljiva tablica ne daje tekstove.
    ''' </summary>
    Friend Sub UcitajJezik(ByVal podaci As Byte())
        Dim novi As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        If podaci IsNot Nothing AndAlso podaci.Length > 0 Then
            Try
                Dim ds As New DataSet
                Using ms As New MemoryStream(podaci)
                    ds.ReadXml(ms)
                End Using
                If ds.Tables.Count > 0 AndAlso ds.Tables(0).Columns.Count > 1 Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        Dim k As String = NullToPrazno(row(0)).Trim
                        If k <> "" Then novi(k) = NullToPrazno(row(1))
                    Next
                End If
            Catch ex As Exception
                novi.Clear()
            End Try
        End If
        SyncLock mJezikTekstovi
            mJezikTekstovi.Clear()
            For Each kv As KeyValuePair(Of String, String) In novi
                mJezikTekstovi(kv.Key) = kv.Value
            Next
        End SyncLock
    End Sub

#End Region

#Region " Poruke "

    Private ReadOnly Property NaslovPoruke() As String
        Get
            If Not String.IsNullOrEmpty(gNaslovMainForme) Then Return gNaslovMainForme
            Return Application.ProductName
        End Get
    End Property

    Friend Sub WarningMessage(ByVal Poruka As String)
        MessageBox.Show(NullToPrazno(Poruka), NaslovPoruke, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Friend Sub ErrorMessage(ByVal Poruka As String)
        MessageBox.Show(NullToPrazno(Poruka), NaslovPoruke, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Friend Sub InfoMessage(ByVal Poruka As String)
        MessageBox.Show(NullToPrazno(Poruka), NaslovPoruke, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Friend Sub OKMessage(ByVal Poruka As Object)
        MessageBox.Show(NullToPrazno(Poruka), NaslovPoruke, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Pitanje Da/Ne. Odgovor ostaje u gYesNo: 1 = Da, 0 = Ne. Oprez: ikona upozorenja i "Ne" kao
    ''' ponudjeni odgovor.
    ''' </summary>
    Friend Sub ShowYesNo(ByVal Poruka As String, Optional ByVal Pitanje As String = "", Optional ByVal Naslov As String = "", Optional ByVal Oprez As Boolean = False)
        Dim tekst As String = NullToPrazno(Poruka)
        If Not String.IsNullOrEmpty(Pitanje) Then tekst = tekst & vbCrLf & vbCrLf & Pitanje
        If String.IsNullOrEmpty(Naslov) Then Naslov = NaslovPoruke
        Dim odgovor As DialogResult = MessageBox.Show(tekst, Naslov, MessageBoxButtons.YesNo,
                                                      If(Oprez, MessageBoxIcon.Warning, MessageBoxIcon.Question),
                                                      If(Oprez, MessageBoxDefaultButton.Button2, MessageBoxDefaultButton.Button1))
        gYesNo = If(odgovor = DialogResult.Yes, CShort(1), CShort(0))
    End Sub

    ''' <summary>
    ''' Greska poziva servisa: Mjesto je metoda koja je zvala, Greska tekst iznimke.
    ''' </summary>
    Friend Sub GlobalServiceMessage(ByVal Mjesto As String, ByVal Greska As String)
        SetHourGlass(False)
        ErrorLog("GlobalServiceMessage", Mjesto, Greska)
        ErrorMessage(String.Format("{0}{1}{1}{2}", Mjesto, vbCrLf, Greska))
    End Sub

    Friend Sub GlobalWebServiceMessage()
        SetHourGlass(False)
        ErrorMessage("Servis nije dostupan. Provjerite vezu sa serverom.")
    End Sub

    Friend Sub OpcijaNijeDostupnaUOffLine()
        WarningMessage("Opcija nije dostupna u OffLine nacinu rada.")
    End Sub

    Friend Sub SetHourGlass(Optional ByVal Ukljuci As Boolean = True)
        Cursor.Current = If(Ukljuci, Cursors.WaitCursor, Cursors.Default)
    End Sub

    ''' <summary>
    ''' Pokazuje tekst u uredjivacu teksta (privremeni .txt fajl).
    ''' </summary>
    Friend Sub MyNotePad(ByVal Tekst As String)
        Dim fajl As String = Path.Combine(Path.GetTempPath, "LineWin_" & nNow() & ".txt")
        Try
            File.WriteAllText(fajl, NullToPrazno(Tekst), Encoding.UTF8)
            Process.Start(fajl)
        Catch ex As Exception
            InfoMessage(Tekst)
        End Try
    End Sub

    ''' <summary>
    ''' Upisuje gresku u dnevnik gresaka (ErrorLog.txt u gMyDocFolder).
    ''' </summary>
    Friend Sub ErrorLog(ByVal Izvor As String, ByVal Metoda As String, ByVal Greska As String)
        Try
            Directory.CreateDirectory(gMyDocFolder)
            File.AppendAllText(gMyDocFolder & "ErrorLog.txt", String.Format("{0:yyyy-MM-dd HH:mm:ss}{1}{2}{1}{3}{1}{4}{5}", Now, vbTab, Izvor, Metoda, Greska, vbCrLf))
        Catch ex As Exception
        End Try
    End Sub

    Friend Sub LogEvent(ByVal Dogadjaj As Object)
        ErrorLog("LogEvent", NullToPrazno(gFirmaGUID), NullToPrazno(Dogadjaj))
    End Sub

#End Region

#Region " Null i pretvaranja "

    Friend Function NullToPrazno(ByVal Vrijednost As Object) As String
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) Then Return String.Empty
        Return Vrijednost.ToString
    End Function

    Friend Function NullToNula(ByVal Vrijednost As Object) As Decimal
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) Then Return 0D
        If TypeOf Vrijednost Is String Then Return StrToDec(Vrijednost)
        Return CDec(Vrijednost)
    End Function

    Friend Function NullToNesto(ByVal Vrijednost As Object, ByVal Zamjena As String) As String
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) OrElse Vrijednost.ToString = "" Then Return Zamjena
        Return Vrijednost.ToString
    End Function

    Friend Function NullToJedan(ByVal Vrijednost As Object) As Short
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) Then Return 1S
        Return CShort(Vrijednost)
    End Function

    Friend Function NullToInt16(ByVal Vrijednost As Object) As Short
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) OrElse Vrijednost.ToString.Trim = "" Then Return 0S
        Return CShort(Vrijednost)
    End Function

    Friend Function NullToInt32(ByVal Vrijednost As Object) As Integer
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) OrElse Vrijednost.ToString.Trim = "" Then Return 0
        Return CInt(Vrijednost)
    End Function

    Friend Function NullToInt64(ByVal Vrijednost As Object) As Long
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) OrElse Vrijednost.ToString.Trim = "" Then Return 0L
        Return CLng(Vrijednost)
    End Function

    Friend Function NullToGuid(ByVal Vrijednost As Object) As Guid
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) Then Return Guid.Empty
        If TypeOf Vrijednost Is Guid Then Return CType(Vrijednost, Guid)
        Dim g As Guid
        If Guid.TryParse(Vrijednost.ToString, g) Then Return g
        Return Guid.Empty
    End Function

    ''' <summary>
    ''' Datum ili Nothing (prazno polje datuma) kad ga nema.
    ''' </summary>
    Friend Function NullToDatumPrazan(ByVal Vrijednost As Object) As Object
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) OrElse Vrijednost.ToString.Trim = "" Then Return Nothing
        Dim d As Date = CDate(Vrijednost)
        If d = Date.MinValue Then Return Nothing
        Return d
    End Function

    Friend Function MinDatumToNothing(ByVal Datum As Object) As Object
        Return NullToDatumPrazan(Datum)
    End Function

    Friend Function PraznoToNula(ByVal Tekst As String) As Decimal
        If String.IsNullOrWhiteSpace(Tekst) Then Return 0D
        Return StrToDec(Tekst)
    End Function

    ''' <summary>
    ''' Broj iz teksta; prihvata i decimalni zarez i tacku. Prazan ili neispravan tekst daje 0.
    ''' </summary>
    Friend Function StrToDec(ByVal Tekst As Object) As Decimal
        Dim s As String = NullToPrazno(Tekst).Trim.Replace(" ", "")
        If s = "" Then Return 0D
        Dim zarez As Integer = s.LastIndexOf(","c)
        Dim tacka As Integer = s.LastIndexOf("."c)
        If zarez >= 0 AndAlso tacka >= 0 Then
            If zarez > tacka Then s = s.Replace(".", "").Replace(",", ".") Else s = s.Replace(",", "")
        ElseIf zarez >= 0 Then
            s = s.Replace(",", ".")
        End If
        Dim rez As Decimal
        If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, rez) Then Return rez
        Return 0D
    End Function

    Friend Function DecToStr(ByVal Broj As Decimal) As String
        Return Broj.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Datum kao tekst yyyy-MM-dd; prazan datum daje prazan tekst.
    ''' </summary>
    Friend Function DatToStr(ByVal Datum As Object) As String
        If Datum Is Nothing OrElse IsDBNull(Datum) OrElse Datum.ToString.Trim = "" Then Return String.Empty
        Dim d As Date = CDate(Datum)
        If d = Date.MinValue Then Return String.Empty
        Return d.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
    End Function

    Friend Function BooleanUBit(ByVal Vrijednost As Boolean) As String
        Return If(Vrijednost, "1", "0")
    End Function

    Friend Function BitUBoolean(ByVal Vrijednost As Object) As Boolean
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) Then Return False
        If TypeOf Vrijednost Is Boolean Then Return CBool(Vrijednost)
        Dim s As String = Vrijednost.ToString.Trim
        If s = "" Then Return False
        If IsNumeric(s) Then Return CDec(s) <> 0
        Return CBool(s)
    End Function

#End Region

#Region " Formatiranje "

    ''' <summary>
    ''' Broj zaokruzen na zadani broj decimala (poslovno zaokruzivanje, .5 od nule).
    ''' </summary>
    Friend Function FMDec(ByVal Broj As Object, Optional ByVal Decimala As Integer = 2) As Decimal
        If Decimala < 0 Then Decimala = 0
        If Decimala > 28 Then Decimala = 28
        Return Math.Round(NullToNula(Broj), Decimala, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Datum sveden na oblik: ShortDate/LongDate samo datum, GeneralDate datum i vrijeme do
    ''' sekunde, ShortTime do minute, LongTime do sekunde.
    ''' </summary>
    Friend Function FMDT(ByVal Datum As Object, Optional ByVal Oblik As DateFormat = DateFormat.GeneralDate) As Date
        If Datum Is Nothing OrElse IsDBNull(Datum) Then Return Date.MinValue
        Dim d As Date = CDate(Datum)
        Select Case Oblik
            Case DateFormat.ShortDate, DateFormat.LongDate
                Return d.Date
            Case DateFormat.ShortTime
                Return New Date(d.Year, d.Month, d.Day, d.Hour, d.Minute, 0, d.Kind)
            Case Else
                Return New Date(d.Year, d.Month, d.Day, d.Hour, d.Minute, d.Second, d.Kind)
        End Select
    End Function

    ''' <summary>
    ''' Oznaka trenutka za imena fajlova (yyyyMMddHHmmssfff).
    ''' </summary>
    Friend Function nNow() As String
        Return Now.ToString("yyyyMMddHHmmssfff", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Znakovi razdvojeni razmakom, za obrasce s kockicama (PIB, sifra djelatnosti, ...).
    ''' </summary>
    Friend Function Kockice(ByVal Tekst As Object) As String
        Dim s As String = NullToPrazno(Tekst).Trim
        Return String.Join(" ", s.ToCharArray.Select(Function(c) c.ToString))
    End Function

    Friend Function SCase(ByVal Tekst As String) As String
        Dim s As String = NullToPrazno(Tekst).Trim
        If s = "" Then Return s
        Return s.Substring(0, 1).ToUpper & s.Substring(1).ToLower
    End Function

#End Region

#Region " Adrese servisa "

    Friend Const CLOUD_BASE_ADDRESS_KEY As String = "CloudBaseAddress"
    Friend Const CLOUD_BASE_ADDRESS_DEFAULT As String = "http://127.0.0.1:8733/"

    ''' <summary>
    ''' Osnovna adresa servera (appSettings CloudBaseAddress), uvijek sa "/" na kraju.
    ''' </summary>
    Friend Function CloudBaseAddress() As String
        Dim adresa As String = Nothing
        Try
            adresa = ConfigurationManager.AppSettings(CLOUD_BASE_ADDRESS_KEY)
        Catch ex As Exception
            adresa = Nothing
        End Try
        If String.IsNullOrWhiteSpace(adresa) Then adresa = CLOUD_BASE_ADDRESS_DEFAULT
        adresa = adresa.Trim
        If Not adresa.EndsWith("/") Then adresa &= "/"
        Return adresa
    End Function

    ''' <summary>
    ''' Adresa poslovnog servisa: osnovna adresa + bl/Servis.svc.
    ''' </summary>
    Friend Function Get_BL_Service_URI(ByVal Servis As String) As String
        Return String.Format("{0}bl/{1}.svc", CloudBaseAddress(), Servis)
    End Function

    ''' <summary>
    ''' Adresa servisa za upravljanje (korisnici, licence): osnovna adresa + ba/Servis.svc.
    ''' </summary>
    Friend Function GetManagementURI(ByVal Servis As String) As String
        Return String.Format("{0}ba/{1}.svc", CloudBaseAddress(), Servis)
    End Function

    Friend Function GetManagementURI_LOCAL(ByVal Servis As String) As String
        Return String.Format("{0}ba2/{1}.svc", CloudBaseAddress(), Servis)
    End Function

#End Region

#Region " Folderi i vrijeme "

    ''' <summary>
    ''' Vrijeme servera (CloudCommon); bez veze lokalno vrijeme.
    ''' </summary>
    Friend Function GetSQLDate() As Date
        Try
            Dim ws As New CloudCommon.CloudCommonClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudCommon"))
            Dim sMessage As String = String.Empty
            Dim d As Date = ws.GetSQLDate(sMessage)
            ws.Close()
            If sMessage <> "" Then Return Now
            Return d
        Catch ex As Exception
            Return Now
        End Try
    End Function

#End Region

#Region " Kriptovanje "

    Private Function KljucKriptovanja(ByVal Kljuc As String, ByVal Duzina As Integer) As Byte()
        If String.IsNullOrEmpty(Kljuc) Then Kljuc = gRegName
        Using sha As SHA256 = SHA256.Create()
            Dim h As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes(Kljuc))
            Dim b(Duzina - 1) As Byte
            Array.Copy(h, b, Duzina)
            Return b
        End Using
    End Function

    ''' <summary>
    ''' AES (kljuc i IV iz SHA-256 kljuca), rezultat u Base64. Bez kljuca koristi gRegName. Prazan
    ''' kljuc (String.Empty) dobija novi kljuc od 8 znakova, koji pozivalac stavlja ispred teksta.
    ''' </summary>
    Friend Function EncryptString(ByVal Tekst As String, Optional ByRef Kljuc As String = Nothing) As String
        If Kljuc IsNot Nothing AndAlso Kljuc.Length = 0 Then
            Dim znakovi = "ABCDEFGHJKLMNPQRSTUVWXYZabcdefghijkmnopqrstuvwxyz23456789"
            Dim bajtovi(7) As Byte
            Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
                rng.GetBytes(bajtovi)
            End Using
            Kljuc = New String(bajtovi.Select(Function(b) znakovi(b Mod znakovi.Length)).ToArray())
        End If
        Using aes As Aes = Aes.Create()
            aes.Key = KljucKriptovanja(Kljuc, 32)
            aes.IV = KljucKriptovanja(StrReverse(NullToPrazno(If(String.IsNullOrEmpty(Kljuc), gRegName, Kljuc))), 16)
            Using enc As ICryptoTransform = aes.CreateEncryptor()
                Dim ulaz As Byte() = Encoding.UTF8.GetBytes(NullToPrazno(Tekst))
                Return Convert.ToBase64String(enc.TransformFinalBlock(ulaz, 0, ulaz.Length))
            End Using
        End Using
    End Function

    Friend Function DecryptString(ByVal Tekst As Object, Optional ByVal Kljuc As String = "") As String
        Dim s As String = NullToPrazno(Tekst)
        If s = "" Then Return String.Empty
        Using aes As Aes = Aes.Create()
            aes.Key = KljucKriptovanja(Kljuc, 32)
            aes.IV = KljucKriptovanja(StrReverse(NullToPrazno(If(String.IsNullOrEmpty(Kljuc), gRegName, Kljuc))), 16)
            Using dec As ICryptoTransform = aes.CreateDecryptor()
                Dim ulaz As Byte() = Convert.FromBase64String(s)
                Return Encoding.UTF8.GetString(dec.TransformFinalBlock(ulaz, 0, ulaz.Length))
            End Using
        End Using
    End Function

#End Region

#Region " Tablice "

    Private mNewInt As Integer = 0

    ''' <summary>
    ''' Novi privremeni (negativni) ID za slogove koji jos nisu snimljeni.
    ''' </summary>
    Friend Function NewInt() As Integer
        Return Threading.Interlocked.Decrement(mNewInt)
    End Function

    ''' <summary>
    ''' Sljedeci ID za tablicu: za jedan veci od najveceg u prvoj koloni (1 za praznu tablicu).
    ''' </summary>
    Friend Function NewIntExt(ByVal Tablica As DataTable) As Integer
        Dim maks As Integer = 0
        If Tablica IsNot Nothing AndAlso Tablica.Columns.Count > 0 Then
            For Each r As DataRow In Tablica.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                Dim v As Object = r(0)
                If Not IsDBNull(v) AndAlso IsNumeric(v) AndAlso CInt(v) > maks Then maks = CInt(v)
            Next
        End If
        Return maks + 1
    End Function

    ''' <summary>
    ''' Jedan slog kao tablica (kopija strukture i sloga) za slanje servisu.
    ''' </summary>
    Friend Function Drow_DT(ByVal Slog As DataRow, Optional ByVal SaPromjenama As Boolean = False) As DataTable
        Dim dt As DataTable = Slog.Table.Clone
        ' ImportRow copies nothing from a row that was made with NewRow and not yet added.
        If Slog.RowState = DataRowState.Detached Then dt.Rows.Add(Slog.ItemArray) Else dt.ImportRow(Slog)
        If Not SaPromjenama Then dt.AcceptChanges()
        Return dt
    End Function

    Friend Function Drow_DS(ByVal Slog As DataRow, Optional ByVal SaPromjenama As Boolean = False) As DataSet
        Dim ds As New DataSet
        ds.Tables.Add(Drow_DT(Slog, SaPromjenama))
        Return ds
    End Function

    ''' <summary>
    ''' Rezultat LINQ upita (DataRow-ovi ili objekti) u DataTable.
    ''' </summary>
    Friend Function query_to_DataTable(ByVal Upit As IEnumerable) As DataTable
        Dim dt As New DataTable
        If Upit Is Nothing Then Return dt
        Dim svojstva As PropertyInfo() = Nothing
        For Each stavka As Object In Upit
            If TypeOf stavka Is DataRow Then
                Dim r As DataRow = CType(stavka, DataRow)
                If dt.Columns.Count = 0 Then dt = r.Table.Clone
                dt.ImportRow(r)
            Else
                If svojstva Is Nothing Then
                    svojstva = stavka.GetType.GetProperties
                    For Each p As PropertyInfo In svojstva
                        Dim tip As Type = p.PropertyType
                        If tip.IsGenericType AndAlso tip.GetGenericTypeDefinition Is GetType(Nullable(Of )) Then tip = Nullable.GetUnderlyingType(tip)
                        ' A value read from a row (np.Item("NP_ID")) is an Object: the column takes the value's type, as a
                        ' column of Object type does not go through a service call (its xsi:type attribute breaks the message);
                        ' an empty value (DBNull) names no type, and the column stays Object.
                        If tip Is GetType(Object) AndAlso p.GetValue(stavka, Nothing) IsNot Nothing AndAlso Not IsDBNull(p.GetValue(stavka, Nothing)) Then tip = p.GetValue(stavka, Nothing).GetType
                        dt.Columns.Add(p.Name, tip)
                    Next
                End If
                Dim nr As DataRow = dt.NewRow
                For Each p As PropertyInfo In svojstva
                    Dim v As Object = p.GetValue(stavka, Nothing)
                    nr(p.Name) = If(v Is Nothing, DBNull.Value, v)
                Next
                dt.Rows.Add(nr)
            End If
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Kontrolni opis kesirane tablice za servis: prefiks, broj slogova i zbir kljuceva.
    ''' </summary>
    Friend Function Del_CheckSum_Create(ByVal Tablica As DataTable, ByVal KljucnaKolona As String, ByVal Prefiks As String) As String
        If Tablica Is Nothing OrElse Not Tablica.Columns.Contains(KljucnaKolona) Then Return String.Empty
        Dim broj As Integer = 0
        Dim zbir As Long = 0
        For Each r As DataRow In Tablica.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            broj += 1
            Dim v As Object = r(KljucnaKolona)
            If IsDBNull(v) Then Continue For
            If IsNumeric(v) Then
                zbir += CLng(v)
            Else
                For Each c As Char In v.ToString
                    zbir += AscW(c)
                Next
            End If
        Next
        Return String.Format("{0}{1}|{2}", Prefiks, broj, zbir)
    End Function

    ''' <summary>
    ''' Snima tablicu kao XML (sa shemom) na mjesto koje korisnik izabere.
    ''' </summary>
    Friend Sub Export_DT_XML(ByVal Tablica As DataTable, Optional ByVal DefaultFileNameWithoutExtension As String = "Export")
        Using sfd As New SaveFileDialog
            sfd.FileName = DefaultFileNameWithoutExtension & ".xml"
            sfd.Filter = "XML (*.xml)|*.xml"
            If sfd.ShowDialog = DialogResult.OK Then
                If String.IsNullOrEmpty(Tablica.TableName) Then Tablica.TableName = DefaultFileNameWithoutExtension
                Tablica.WriteXml(sfd.FileName, XmlWriteMode.WriteSchema)
            End If
        End Using
    End Sub

    Friend Function JSON_F(ByVal Vrijednost As Object, ByVal Tip As String) As String
        If Vrijednost Is Nothing OrElse IsDBNull(Vrijednost) Then Return String.Empty
        Select Case Tip
            Case "System.DateTime"
                Return CDate(Vrijednost).ToString("yyyy-MM-ddTHH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            Case "System.Decimal", "System.Double", "System.Single"
                Return CDec(Vrijednost).ToString(Globalization.CultureInfo.InvariantCulture)
            Case Else
                Return Vrijednost.ToString.Replace("\", "\\").Replace(Chr(34), "\" & Chr(34)).Replace(vbCr, "\r").Replace(vbLf, "\n").Replace(vbTab, "\t")
        End Select
    End Function

#End Region

#Region " Ciscenje teksta "

    ''' <summary>
    ''' Znakovi koji ne smiju biti u sifri koja ide u adresu (URL).
    ''' </summary>
    Friend ReadOnly DisallowedUrlChars As Char() = {"/"c, "\"c, "?"c, "#"c, "%"c, "&"c, ":"c, "*"c, "<"c, ">"c, """"c, "|"c, "+"c, " "c}

    ''' <summary>
    ''' Vrijednost prenesena iz druge forme: bez razmaka na krajevima i bez znakova novog reda.
    ''' </summary>
    Friend Function OcistiPrenos(ByVal Tekst As String) As String
        Return NullToPrazno(Tekst).Replace(vbCr, "").Replace(vbLf, "").Replace(vbTab, "").Trim
    End Function

    Friend Function OcistiGuid(ByVal Tekst As String) As String
        Return NullToPrazno(Tekst).Replace("-", "").Replace("{", "").Replace("}", "")
    End Function

    Friend Function OcistiKodKartice(ByVal Tekst As Object) As String
        Return NullToPrazno(Tekst).Replace("%", "").Replace(";", "").Replace("?", "").Replace("_", "").Trim
    End Function

    Friend Function OcistiZaCSVFajl(ByVal Vrijednost As Object) As String
        Return NullToPrazno(Vrijednost).Replace(";", ",").Replace(vbCr, " ").Replace(vbLf, " ").Replace(Chr(34), "'")
    End Function

    Friend Function OcistiHTMLTagove(ByVal Tekst As Object) As String
        Dim s As String = NullToPrazno(Tekst)
        s = Text.RegularExpressions.Regex.Replace(s, "<br\s*/?>|</p>", vbCrLf, Text.RegularExpressions.RegexOptions.IgnoreCase)
        s = Text.RegularExpressions.Regex.Replace(s, "<[^>]*>", "")
        Return Net.WebUtility.HtmlDecode(s)
    End Function

    ''' <summary>
    ''' Nasa slova u latinicna bez kvacica (fiskalni uredjaji i citaci ih ne znaju).
    ''' </summary>
    Friend Function XYFisk(ByVal Tekst As Object, Optional ByVal VelikaSlova As Boolean = False) As String
        Dim s As String = NullToPrazno(Tekst)
        Dim iz As String() = {"č", "ć", "ž", "š", "đ", "Č", "Ć", "Ž", "Š", "Đ"}
        Dim u As String() = {"c", "c", "z", "s", "dj", "C", "C", "Z", "S", "Dj"}
        For i As Integer = 0 To iz.Length - 1
            s = s.Replace(iz(i), u(i))
        Next
        If VelikaSlova Then s = s.ToUpper
        Return s
    End Function

    ''' <summary>
    ''' Tekst skracen na najvise Duzina znakova.
    ''' </summary>
    Friend Function YXFisk(ByVal Tekst As Object, ByVal Duzina As Integer) As String
        Dim s As String = NullToPrazno(Tekst)
        If s.Length > Duzina Then s = s.Substring(0, Duzina)
        Return s
    End Function

    Friend Function OcistiNazivZaFiskalne(ByVal Tekst As Object) As String
        Return XYFisk(NullToPrazno(Tekst).Replace(";", " ").Replace(",", " ").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ").Trim, False)
    End Function

    Friend Function OcistiNazivZaFiskalne2(ByVal Tekst As Object) As String
        Return Text.RegularExpressions.Regex.Replace(XYFisk(Tekst, False), "[^A-Za-z0-9 /\-\.]", "")
    End Function

    Friend Function OcistiNazivZaBarKodCitace(ByVal Tekst As Object) As String
        Return OcistiNazivZaFiskalne(Tekst).Replace(Chr(34), "").Replace("'", "")
    End Function

    ''' <summary>
    ''' Odgovor servisa (poruke razdvojene sa |) u redove teksta.
    ''' </summary>
    Friend Function ParsirajCloudOdgovor(ByVal Odgovor As String) As String
        Dim s As String = NullToPrazno(Odgovor)
        Return String.Join(vbCrLf, s.Split("|"c).Select(Function(x) x.Trim).Where(Function(x) x <> ""))
    End Function

    ''' <summary>
    ''' Rastavlja broj na cijeli dio i decimale pomnozene s Faktor (100 = dvije decimale).
    ''' </summary>
    Friend Sub PripremiBroj(ByVal Broj As Object, ByRef Cijeli As Integer, ByRef Decimale As Integer, ByVal Faktor As Integer)
        Dim d As Decimal = Math.Abs(NullToNula(Broj))
        Dim zaokruzeno As Decimal = Math.Round(d * Faktor, 0, MidpointRounding.AwayFromZero)
        Cijeli = CInt(Math.Floor(zaokruzeno / Faktor))
        Decimale = CInt(zaokruzeno - CDec(Cijeli) * Faktor)
    End Sub

#End Region

End Module
