' Stand-in cloud server: a plain sign-in stand-in (users, passwords, companies and seats from
' users.xml), a licence server that always refuses, and the common service's online test.
Public Class SignIn

    ''' <summary>The version that the program compares with its VERZIJACLOUD_BL: this server's own version number.</summary>
    Public Const VerzijaServera As String = "0.9.12.92"

    Private ReadOnly _korisnici As New DataSet()
    Private ReadOnly _zip As Reflection.MethodInfo
    Private ReadOnly _prijavljeni As New Dictionary(Of String, HashSet(Of String))(StringComparer.OrdinalIgnoreCase)

    Private ReadOnly _sifriraj As Reflection.MethodInfo

    ''' <param name="zip">the program's own DataSet zip (modZipUnzip.Zip_DS_Byte)</param>
    ''' <param name="sifriraj">the program's own password encryption, in which the login keeps US_PASSWORD</param>
    Public Sub New(fajl As String, zip As Reflection.MethodInfo, sifriraj As Reflection.MethodInfo)
        _korisnici.ReadXml(fajl, XmlReadMode.Auto)
        _zip = zip
        _sifriraj = sifriraj
    End Sub

    ''' <summary>Answers the operations that this stand-in serves itself; Nothing for the others.</summary>
    Public Function Obradi(op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim izlaz As New Dictionary(Of String, Object)
        Dim u = Function(ime As String) If(ulaz.ContainsKey(ime), CStr(ulaz(ime)), "")
        Select Case op.Contract
            Case "ICloudLicence"
                ' The licence server always refuses: no licence, nothing saved, no company list.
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
                    Dim red = Korisnik(u(op.Params(0).Name))
                    If red Is Nothing Then
                        izlaz("sMessage") = "1"
                    ElseIf CStr(red("US_PASSWORD")) <> u(op.Params(1).Name) Then
                        izlaz("sMessage") = "0"
                    Else
                        izlaz("sMessage") = ""
                        izlaz("") = _zip.Invoke(Nothing, {PodaciKorisnika(red)})
                    End If
                    For Each p In op.Params.Where(Function(x) x.IsByRef AndAlso Not izlaz.ContainsKey(x.Name))
                        izlaz(p.Name) = izlaz("sMessage")
                    Next
                Case "MoguLiDodatiRekord"
                    ' 0: this machine may work; 1: every seat of the company is taken.
                    Dim red = Korisnik(u("userName"))
                    Dim mjesta = If(red Is Nothing, 0, CInt(red("SEATS")))
                    Dim masine = Prijavljeni(u("FirmaID"))
                    If masine.Contains(u("userName") & "|" & u("MachineInfo")) OrElse masine.Count < mjesta Then
                        masine.Add(u("userName") & "|" & u("MachineInfo"))
                        izlaz("") = CShort(0)
                    Else
                        izlaz("") = CShort(1)
                    End If
                    izlaz("sMessage") = ""
                Case "OdlogujMe"
                    Prijavljeni(u("FirmaID")).Remove(u("userName") & "|" & u("MachineInfo"))
                Case "SpisakLogovanihKorisnika"
                    Dim t As New DataTable("Logovani")
                    t.Columns.Add("US_LOGIN") : t.Columns.Add("MachineInfo")
                    For Each m In Prijavljeni(u("zaFirmu"))
                        t.Rows.Add(m.Split("|"c)(0), m.Split("|"c)(1))
                    Next
                    Dim ds As New DataSet() : ds.Tables.Add(t)
                    izlaz("") = ds
                Case "ShowUserCompanies", "PopisFirmiZaServis"
                    Dim red = Korisnik(u("forUser"))
                    Dim firme = _korisnici.Tables("Firme").Copy()
                    If op.Name = "ShowUserCompanies" Then
                        For Each f In firme.Rows.Cast(Of DataRow)().ToList()
                            If red Is Nothing OrElse CStr(f("USERID")) <> CStr(red("USERID")) Then firme.Rows.Remove(f)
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

    Private Function Prijavljeni(firma As String) As HashSet(Of String)
        If Not _prijavljeni.ContainsKey(firma) Then _prijavljeni(firma) = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Return _prijavljeni(firma)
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
        If _sifriraj IsNot Nothing Then u("US_PASSWORD") = _sifriraj.Invoke(Nothing, {CStr(u("US_PASSWORD"))})
        ds.Tables("User").Columns.Remove("SEATS")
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
