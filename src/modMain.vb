Imports System.ServiceModel
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Stanje prijave: korisnik, firma, postavke firme i POS kasa koje puni prijava.
''' </summary>
Partial Module modMain

#Region " Korisnik "

    Private mUser As New classUser
    Friend mColUsers As New colUsers

    ''' <summary>
    ''' Prijavljeni korisnik (prazan objekat dok prijava ne prodje).
    ''' </summary>
    Friend Function GetUser() As classUser
        Return mUser
    End Function

    ''' <summary>
    ''' Prijava korisnika za firmu: 2 = uspjesno, 1 = korisnik ne postoji, 0 = pogresna lozinka,
    ''' 4 = nema veze i nema lokalne kopije. Uspjesna prijava postaje GetUser.
    ''' </summary>
    Friend Function AppLogin(ByVal Korisnik As String, ByVal Lozinka As String, ByVal KarticeZaLogin As Boolean, ByVal FirmaGUID As String, ByVal Godina As String) As Short
        Dim u As New classUser
        Dim rezultat As Short = u.ValidateUser_Cloud(Korisnik, Lozinka, FirmaGUID)
        If rezultat = 2 Then
            mUser = u
            If Not mColUsers.Contains(u.UserID) Then mColUsers.Add(u, u.UserID)
        End If
        Return rezultat
    End Function

    Private Function MasinaInfo() As String
        Return String.Format("{0}|{1}", Environment.MachineName, gMasinaGUID)
    End Function

    Private Function KorisniciClient() As lorneTra.Cloud.Korisnici.CloudKorisniciClient
        Dim xws As New lorneTra.Cloud.Korisnici.CloudKorisniciClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(GetManagementURI("CloudKorisnici"))
        Return xws
    End Function

    ''' <summary>
    ''' Odjavljuje ovu masinu (korisnik i firma) sa servera.
    ''' </summary>
    Friend Sub OdLogujMasinu()
        Try
            Dim xws = KorisniciClient()
            xws.OdlogujMe(gAutoLoginKorisnik, gFirmaGUID, MasinaInfo)
            xws.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Provjera broja prijavljenih mjesta: 1 = nema slobodnog mjesta, -1 = servis ne radi.
    ''' </summary>
    Friend Function MoguLiDodatiRekord() As Integer
        Dim sMessage As String = String.Empty
        Try
            Dim xws = KorisniciClient()
            Dim rez As Short = xws.MoguLiDodatiRekord(gAutoLoginKorisnik, gFirmaGUID, MasinaInfo, sMessage)
            xws.Close()
            Return rez
        Catch ex As Exception
            Return -1
        End Try
    End Function

    Friend Sub RefreshColUsers()
        mColUsers = New colUsers
        If Not String.IsNullOrEmpty(mUser.UserID) Then mColUsers.Add(mUser, mUser.UserID)
    End Sub

#End Region

#Region " Licenca "

    Private mLicenceOpcije As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' Licenca firme sa servera licenci. Odgovor su opcije razdvojene sa ";"; bez odgovora (ili
    ''' offline) nijedna opcija nije licencirana.
    ''' </summary>
    Friend Sub PostaviLicencu(ByVal Offline As Boolean)
        mLicenceOpcije.Clear()
        If Offline Then Exit Sub
        Dim odgovor As String = String.Empty
        Try
            Dim lic As New lorneTra.Cloud.Licence.CloudLicenceClient
            lic.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            lic.ClientCredentials.UserName.Password = gAutoLoginPassword
            lic.Endpoint.Address = New EndpointAddress(GetManagementURI("CloudLicence"))
            odgovor = lic.PostaviLicencu(gFirmaGUID)
            lic.Close()
        Catch ex As Exception
            odgovor = String.Empty
        End Try
        For Each s As String In NullToPrazno(odgovor).Split(";"c)
            If s.Trim <> "" Then mLicenceOpcije.Add(s.Trim)
        Next
    End Sub

    ''' <summary>
    ''' Da li licenca firme sadrzi opciju.
    ''' </summary>
    Friend Function ImaLicencu(ByVal Opcija As String) As Boolean
        Return mLicenceOpcije.Contains(Opcija)
    End Function

#End Region

#Region " Postavke firme "

    ''' <summary>
    ''' Postavke firme (classFirmaSettings) po nazivu.
    ''' </summary>
    Friend Class colFirmaSettings
        Implements IEnumerable
        Implements IDisposable

        Private myCol As New Collection()

        Default Public ReadOnly Property Item(ByVal Key As String) As classFirmaSettings
            Get
                Return DirectCast(myCol.Item(Key), classFirmaSettings)
            End Get
        End Property

        ReadOnly Property Count() As Integer
            Get
                Return myCol.Count
            End Get
        End Property

        Friend Sub Add(ByVal Value As classFirmaSettings, ByVal Key As String)
            If myCol.Contains(Key) Then myCol.Remove(Key)
            myCol.Add(Value, Key)
        End Sub

        Friend Function Contains(ByVal Key As String) As Boolean
            Return myCol.Contains(Key)
        End Function

        Friend Sub Remove(ByVal Key As String)
            If myCol.Contains(Key) Then myCol.Remove(Key)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return myCol.GetEnumerator
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            myCol.Clear()
        End Sub
    End Class

    Private mFirmaSettings As New colFirmaSettings

    Friend ReadOnly Property FirmaSettings() As colFirmaSettings
        Get
            Return mFirmaSettings
        End Get
    End Property

    Private Function SifrarniciClient() As CloudSifrarnici.CloudSifrarniciClient
        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Return ws
    End Function

    ''' <summary>
    ''' Ucitava postavke firme sa servera (kolone: naziv, vrijednost 1, vrijednost 2).
    ''' </summary>
    Friend Sub LoadFirmaSettings()
        Dim nove As New colFirmaSettings
        Try
            Dim ws = SifrarniciClient()
            Dim ds As DataSet = ws.LoadFirmaSettings(gFirmaGUID)
            ws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Columns.Count >= 3 Then
                For Each r As DataRow In ds.Tables(0).Rows
                    Dim fs As New classFirmaSettings
                    fs.Naziv = NullToPrazno(r(0))
                    fs.Value1 = NullToPrazno(r(1))
                    fs.Value2 = NullToPrazno(r(2))
                    fs.uBazi = 1
                    If fs.Naziv <> "" Then nove.Add(fs, fs.Naziv)
                Next
            End If
        Catch ex As Exception
            GlobalServiceMessage("LoadFirmaSettings", ex.ToString)
        End Try
        mFirmaSettings = nove
    End Sub

    ''' <summary>
    ''' Nacin 0 snima postavku Naziv iz FirmaSettings na server, Nacin 1 je brise.
    ''' </summary>
    Friend Sub SnimiPromjeneFirmaSettings(ByVal Nacin As Short, ByVal Naziv As String)
        Try
            Dim ws = SifrarniciClient()
            If Nacin = 1 Then
                ws.RemoveFirmaSettings(gFirmaGUID, Naziv)
                mFirmaSettings.Remove(Naziv)
            ElseIf mFirmaSettings.Contains(Naziv) Then
                Dim fs As classFirmaSettings = mFirmaSettings(Naziv)
                ws.SaveFirmaSettings(gFirmaGUID, fs.uBazi = 0, Naziv, fs.Value1, fs.Value2)
                fs.uBazi = 1
            End If
            ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("SnimiPromjeneFirmaSettings", ex.ToString)
        End Try
    End Sub

#End Region

#Region " Firma "

    Private mFirma As New classMojaFirma

    ''' <summary>
    ''' Podaci firme u kojoj se radi (puni ih OsvjeziMojaFirma).
    ''' </summary>
    Friend Function GetFirma() As classMojaFirma
        Return mFirma
    End Function

    ''' <summary>
    ''' Cita podatke firme sa servera: prvi slog se prepisuje u istoimena svojstva classMojaFirma.
    ''' </summary>
    Friend Sub OsvjeziMojaFirma(ByVal FirmaGUID As String)
        Dim sMessage As String = String.Empty
        Try
            Dim ws As New CloudRefreshByte.CloudRefreshByteClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
            Dim podaci As Byte() = ws.Refresh_MojaFirma(FirmaGUID, sMessage)
            ws.Close()
            If sMessage <> "" OrElse podaci Is Nothing OrElse podaci.Length = 0 Then Exit Sub
            Dim ds As DataSet = UnZip_MS_HDD(New IO.MemoryStream(podaci))
            If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Exit Sub
            Dim f As New classMojaFirma
            Dim r As DataRow = ds.Tables(0).Rows(0)
            For Each c As DataColumn In ds.Tables(0).Columns
                Dim p As PropertyInfo = GetType(classMojaFirma).GetProperty(c.ColumnName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                If p Is Nothing OrElse Not p.CanWrite OrElse IsDBNull(r(c)) OrElse p.GetIndexParameters.Length > 0 Then Continue For
                Try
                    p.SetValue(f, Convert.ChangeType(r(c), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)), Nothing)
                Catch ex As Exception
                End Try
            Next
            mFirma = f
        Catch ex As Exception
            GlobalServiceMessage("OsvjeziMojaFirma", ex.ToString)
        End Try
    End Sub

#End Region

#Region " POS kasa "

    Private mKasa As New classPOSKasa

    ''' <summary>
    ''' POS kasa ove masine (InicijalizacijaPosKase).
    ''' </summary>
    Friend Function GetKasa() As classPOSKasa
        Return mKasa
    End Function

    ''' <summary>
    ''' Kasa ove masine: prodavnica i kasa iz registra (POSProdavnica, POSKasa pod gRegistryName).
    ''' Bez njih kasa ostaje nedefinirana.
    ''' </summary>
    Friend Sub InicijalizacijaPosKase()
        POSKasaOK = False
        Dim prodavnica As Object = Nothing
        Dim kasa As Object = Nothing
        Try
            Using rk As RegistryKey = Registry.CurrentUser.OpenSubKey(gRegistryName)
                If rk IsNot Nothing Then
                    prodavnica = rk.GetValue("POSProdavnica")
                    kasa = rk.GetValue("POSKasa")
                End If
            End Using
        Catch ex As Exception
        End Try
        If prodavnica IsNot Nothing AndAlso kasa IsNot Nothing AndAlso IsNumeric(prodavnica) AndAlso IsNumeric(kasa) Then
            mKasa = New classPOSKasa(CShort(prodavnica), CShort(kasa))
        Else
            mKasa = New classPOSKasa
        End If
    End Sub

#End Region

#Region " Pomoc "

    ''' <summary>
    ''' Otvara stranicu dokumentacije za poglavlje (PoglavljeHelpa).
    ''' </summary>
    Friend Sub HelpPoziv(ByVal Poglavlje As Object)
        Try
            Process.Start(gDokumentacijaURI & NullToPrazno(CInt(Poglavlje)))
        Catch ex As Exception
            WarningMessage(ex.Message)
        End Try
    End Sub

#End Region

End Module
