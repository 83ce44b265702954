' Stand-in cloud server: a plain sign-in stand-in (users, passwords, companies and seats from
' users.xml), a licence server that always refuses, and the common service's online test.
Imports System.Reflection

Public Class SignIn

    ''' <summary>The version that the program compares with its VERZIJACLOUD_BL: this server's own version number.</summary>
    Public Const VerzijaServera As String = "0.9.12.92"

    ''' <summary>A signed-in machine lapses this long after its last seat check, and then holds no seat.</summary>
    Private Shared ReadOnly TrajanjePrijave As TimeSpan = TimeSpan.FromDays(1)

    Private ReadOnly _korisnici As New DataSet()
    Private ReadOnly _sifriraj As MethodInfo
    Private ReadOnly _desifriraj As MethodInfo
    ' company -> signed-in machines (FirmaID, UserName, MachineInfo, Expires), as SpisakLogovanihKorisnika lists them
    Private ReadOnly _prijavljeni As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)

    ''' <param name="sifriraj">the program's own encryption (modPomocneFunkcije.EncryptString), in which the login keeps US_PASSWORD</param>
    ''' <param name="desifriraj">the program's own decryption (modPomocneFunkcije.DecryptString), for the user list of ObrisiStareKorisnike</param>
    Public Sub New(fajl As String, sifriraj As MethodInfo, desifriraj As MethodInfo)
        _korisnici.ReadXml(fajl, XmlReadMode.Auto)
        _sifriraj = sifriraj
        _desifriraj = desifriraj
        If sifriraj Is Nothing Then Console.Error.WriteLine("CloudServer: modPomocneFunkcije.EncryptString is not in the program's build; US_PASSWORD goes out as in " & fajl)
    End Sub

    ''' <summary>
    ''' Gives each company of the users file its record (family MojaFirma, what Refresh_MojaFirma gives and GetFirma reads)
    ''' in its plainest working form: the name as the file names it, the home currency the program lists first (KM), an
    ''' empty invoice text (RTF, whose text the invoice screen searches) and the invoice and pro-forma text choices
    ''' (FakturaText, PredracunText, which My company parses as numbers) at 0. A value a seed kept stays; only those
    ''' missing are filled in.
    ''' </summary>
    Public Sub ZapisiFirme(store As Store)
        For Each f As DataRow In _korisnici.Tables("Firma").Rows
            Dim ds = store.Sacuvano(CStr(f("FirmaID")), "MojaFirma")
            If ds.Tables.Count = 0 Then ds.Tables.Add("MojaFirma")
            Dim t = ds.Tables(0)
            If t.Rows.Count = 0 Then t.Rows.Add(t.NewRow())
            For Each v In {Tuple.Create("FirmaIme", CStr(f("Naziv"))), Tuple.Create("DomVal", "KM"), Tuple.Create("RTF", ""), Tuple.Create("FakturaText", "0"), Tuple.Create("PredracunText", "0")}
                If Not t.Columns.Contains(v.Item1) Then t.Columns.Add(v.Item1)
                If IsDBNull(t.Rows(0)(v.Item1)) Then t.Rows(0)(v.Item1) = v.Item2
            Next
        Next
    End Sub

    ''' <summary>Answers the operations that this stand-in serves itself; Nothing for the others.</summary>
    Public Function Obradi(op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim izlaz As New Dictionary(Of String, Object)
        Dim u = Function(ime As String) If(ulaz.ContainsKey(ime) AndAlso ulaz(ime) IsNot Nothing, Convert.ToString(ulaz(ime)), "")
        Select Case op.Contract
            Case "ICloudLicence"
                ' The licence server always refuses: no licence option, nothing saved, no company list.
                izlaz("") = Odbij(op.ReturnType)
                Return izlaz
            Case "ICloudCommon"
                If op.Name = "Test" Then izlaz("") = VerzijaServera : Return izlaz
                Return Nothing
            Case "ICloudKorisnici"
            Case Else
                Return Nothing
        End Select
        SyncLock _prijavljeni
            Select Case op.Name
                Case "GetUserByUserNameWPasswordCheck"
                    ' "1" unknown user, "0" wrong password, else the zipped User, UserRights and UserSettings of the user.
                    Dim red = Korisnik(u("newUserName"))
                    If red Is Nothing Then
                        izlaz("sMessage") = "1"
                    ElseIf CStr(red("US_PASSWORD")) <> u("newPassword") Then
                        izlaz("sMessage") = "0"
                    Else
                        izlaz("sMessage") = ""
                        izlaz("") = Zip.Spakuj(PodaciKorisnika(red))
                    End If
                Case "MoguLiDodatiRekord"
                    ' 0: this machine may work; 1: every seat of the company is taken.
                    Dim masine = Prijavljeni(u("FirmaID"))
                    For Each r In masine.Rows.Cast(Of DataRow)().Where(Function(x) CDate(x("Expires")) < Date.Now).ToList()
                        masine.Rows.Remove(r)
                    Next
                    Dim moja = Masina(masine, u("userName"), u("MachineInfo"))
                    If moja Is Nothing AndAlso masine.Rows.Count < Mjesta(u("FirmaID")) Then
                        moja = masine.Rows.Add(u("FirmaID"), u("userName"), u("MachineInfo"), Date.Now)
                    End If
                    If moja IsNot Nothing Then moja("Expires") = Date.Now.Add(TrajanjePrijave)
                    izlaz("") = If(moja Is Nothing, 1S, 0S)
                    izlaz("sMessage") = ""
                Case "OdlogujMe"
                    Dim masine = Prijavljeni(u("FirmaID"))
                    Dim moja = Masina(masine, u("userName"), u("MachineInfo"))
                    If moja IsNot Nothing Then masine.Rows.Remove(moja)
                Case "SpisakLogovanihKorisnika"
                    Dim ds As New DataSet()
                    ds.Tables.Add(Prijavljeni(u("zaFirmu")).Copy())
                    izlaz("") = ds
                Case "EMI_DaliFirmaImaEMILicencu"
                    ' A licence question: refused like the licence server's.
                    izlaz("") = Odbij(op.ReturnType)
                Case "ObrisiStareKorisnike"
                    ' The user names come joined with "|" and encrypted by the program's EncryptString.
                    If _desifriraj Is Nothing Then Throw New InvalidOperationException("modPomocneFunkcije.DecryptString is not in the program's build")
                    Dim masine = Prijavljeni(u("FirmaID"))
                    ' Its first 8 characters are the key that EncryptString made.
                    Dim poslano = u("xKorisnici")
                    Dim imena = CStr(_desifriraj.Invoke(Nothing, {poslano.Substring(8), poslano.Substring(0, 8)})).Split("|"c)
                    For Each r In masine.Rows.Cast(Of DataRow)().Where(Function(x) imena.Contains(CStr(x("UserName")), StringComparer.OrdinalIgnoreCase)).ToList()
                        masine.Rows.Remove(r)
                    Next
                Case "SAveUserParcijalno"
                    ' The user's own settings (LicnePostavkeForm): each column X of the sent row goes to the user's US_X, which the next sign-in reads.
                    Dim poslano = TryCast(ulaz("userDS"), DataSet)
                    Dim korisnici = _korisnici.Tables("User")
                    If poslano IsNot Nothing AndAlso poslano.Tables.Count > 0 Then
                        For Each r As DataRow In poslano.Tables(0).Rows
                            Dim red = korisnici.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) String.Equals(CStr(x("USERID")), Convert.ToString(r("UserID")), StringComparison.OrdinalIgnoreCase))
                            If red Is Nothing Then Continue For
                            For Each c As DataColumn In poslano.Tables(0).Columns
                                If korisnici.Columns.Contains("US_" & c.ColumnName) AndAlso Not IsDBNull(r(c)) Then red("US_" & c.ColumnName) = Convert.ToString(r(c)).ToLowerInvariant()
                            Next
                        Next
                    End If
                    izlaz("sMessage") = ""
                Case "ShowUserCompanies", "PopisFirmiZaServis"
                    ' The companies of the file: of one user (those where it has rights) or all of them.
                    Dim red = Korisnik(u("forUser"))
                    Dim firme = _korisnici.Tables("Firma").DefaultView.ToTable("Firme", False, "FirmaID", "Naziv")
                    If op.Name = "ShowUserCompanies" Then
                        Dim njegove = _korisnici.Tables("UserRights").Rows.Cast(Of DataRow)().Where(Function(r) red IsNot Nothing AndAlso CStr(r("UserID")) = CStr(red("USERID"))).Select(Function(r) CStr(r("FirmaID"))).ToList()
                        For Each f In firme.Rows.Cast(Of DataRow)().Where(Function(x) Not njegove.Contains(CStr(x("FirmaID")))).ToList()
                            firme.Rows.Remove(f)
                        Next
                    End If
                    Dim ds As New DataSet() : ds.Tables.Add(firme)
                    izlaz("") = ds
                    izlaz("sMsg") = ""
                Case Else
                    Return Nothing
            End Select
        End SyncLock
        Return izlaz
    End Function

    Private Function Prijavljeni(firma As String) As DataTable
        If Not _prijavljeni.ContainsKey(firma) Then
            Dim t As New DataTable("Logovani")
            t.Columns.Add("FirmaID") : t.Columns.Add("UserName") : t.Columns.Add("MachineInfo") : t.Columns.Add("Expires", GetType(Date))
            _prijavljeni(firma) = t
        End If
        Return _prijavljeni(firma)
    End Function

    Private Shared Function Masina(masine As DataTable, korisnik As String, info As String) As DataRow
        Return masine.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) String.Equals(CStr(r("UserName")), korisnik, StringComparison.OrdinalIgnoreCase) AndAlso CStr(r("MachineInfo")) = info)
    End Function

    Private Function Mjesta(firma As String) As Integer
        Dim f = _korisnici.Tables("Firma").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) String.Equals(CStr(r("FirmaID")), firma, StringComparison.OrdinalIgnoreCase))
        Return If(f Is Nothing, 0, CInt(f("SEATS")))
    End Function

    Private Function Korisnik(ime As String) As DataRow
        Return _korisnici.Tables("User").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) String.Equals(CStr(r("US_LOGIN")), ime, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>The User, UserRights and UserSettings tables of one user, as the login reads them.</summary>
    Private Function PodaciKorisnika(red As DataRow) As DataSet
        Dim ds As New DataSet("Korisnik")
        For Each ime In {"User", "UserRights", "UserSettings"}
            Dim izvor = _korisnici.Tables(ime)
            Dim t = izvor.Clone()
            For Each r As DataRow In izvor.Rows
                If CStr(r("USERID")) = CStr(red("USERID")) Then t.ImportRow(r)
            Next
            ds.Tables.Add(t)
        Next
        Dim u = ds.Tables("User").Rows(0)
        If _sifriraj IsNot Nothing Then u("US_PASSWORD") = _sifriraj.Invoke(Nothing, {CStr(u("US_PASSWORD")), Nothing})
        Return ds
    End Function

    Private Shared Function Odbij(t As Type) As Object
        If t Is Nothing Then Return Nothing
        If t Is GetType(String) Then Return ""
        If t Is GetType(Boolean) Then Return False
        If t Is GetType(DataSet) Then
            Dim ds As New DataSet() : ds.Tables.Add(New DataTable("Licence"))
            Return ds
        End If
        Return If(t.IsValueType, Activator.CreateInstance(t), Nothing)
    End Function

End Class
