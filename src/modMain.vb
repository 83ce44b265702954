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
        Return String.Format("{0} {1}", Environment.MachineName, gMasinaGUID).Trim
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

    ''' <summary>
    ''' Korisnici firme (USERID, US_IME, US_PREZIME) u mColUsers, po USERID.
    ''' </summary>
    Friend Sub RefreshColUsers()
        Dim novi As New colUsers
        If Not String.IsNullOrEmpty(mUser.UserID) Then novi.Add(mUser, mUser.UserID)
        Try
            Dim xws = KorisniciClient()
            Dim podaci As Byte() = xws.GetAllUsersForFirma(gFirmaGUID)
            xws.Close()
            If podaci IsNot Nothing AndAlso podaci.Length > 0 Then
                Dim ds As DataSet = UnZip_MS_HDD(New IO.MemoryStream(podaci))
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Columns.Contains("USERID") Then
                    For Each r As DataRow In ds.Tables(0).Rows
                        Dim u As New classUser
                        u.UserID = NullToPrazno(r("USERID"))
                        If ds.Tables(0).Columns.Contains("US_IME") Then u.Ime = NullToPrazno(r("US_IME"))
                        If ds.Tables(0).Columns.Contains("US_PREZIME") Then u.Prezime = NullToPrazno(r("US_PREZIME"))
                        If u.UserID <> "" Then novi.Add(u, u.UserID)
                    Next
                End If
            End If
        Catch ex As Exception
            ErrorLog("RefreshColUsers", gFirmaGUID, ex.ToString)
        End Try
        mColUsers = novi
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

#Region " Pomoc "

    ''' <summary>
    ''' Otvara stranicu dokumentacije za poglavlje (PoglavljeHelpa ili njegov broj kao tekst; prazan tekst: pocetna stranica).
    ''' </summary>
    Friend Sub HelpPoziv(ByVal Poglavlje As Object)
        Try
            Process.Start(gDokumentacijaURI & If(TypeOf Poglavlje Is String, CStr(Poglavlje), NullToPrazno(CInt(Poglavlje))))
        Catch ex As Exception
            WarningMessage(ex.Message)
        End Try
    End Sub

#End Region

End Module
