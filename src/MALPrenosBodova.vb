' Moves points from one club card to another. Each card number is looked up in
' classKontakti.cacheKontakti when its text box is validated, and for the source card the balance
' is fetched from the service into myStanje, which caps the amount. Prenesi checks both cards, the
' amount and a required note, then sends both rows in one PrenesiBodove call. Only on success are
' the fields and both card structures reset for the next transfer.
Imports System.ServiceModel

''' <summary>
''' Prenos bodova sa jedne potrosacke kartice na drugu kroz PrenesiBodove. Kartice se provjeravaju
''' u classKontakti.cacheKontakti (kao kod upisa bodova), stanje kartice sa koje se prenosi kroz
''' StanjeBodova. Servisu ide tabela Bodovi u obliku upisa bodova (MALUpisBodova): red skidanja sa
''' prve kartice i red upisa na drugu.
''' </summary>
Public Class MALPrenosBodova
    Private mySaKartice As KontaktStruktura
    Private myNaKarticu As KontaktStruktura
    ''' <summary>
    ''' Source card balance read at validation; it stays 0 when no card is found or the call fails,
    ''' which blocks any transfer since the amount must be positive and not above it.
    ''' </summary>
    Private myStanje As Decimal = 0

    Private Function Klijent() As CloudKlubPotrosaca.CloudKlubPotrosacaClient
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Return ws
    End Function

    Private Sub MALPrenosBodova_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = LR(3335, -1)
        btnPrenesi.Text = LR(3335, 0)
        btnIzlaz.Text = LR(15, 0)
        lblSaIme.Text = ""
        lblNaIme.Text = ""
        lblNapomena.Text = LR(290, -1)
        seBodovi.EditValue = 0
        ' The cache is queued only when empty; until it is filled NadjiKarticu finds no card.
        If classKontakti.cacheKontakti Is Nothing OrElse classKontakti.cacheKontakti.Rows.Count = 0 Then classKontakti.QueueKontakti()
    End Sub

    ''' <summary>Kontakt sa datim brojem kartice iz cache-a; prazna struktura kad ga nema.</summary>
    Friend Shared Function NadjiKarticu(ByVal BrojKartice As String) As KontaktStruktura
        ' A structure with an empty brojKartice stands for not found; callers test brojKartice for
        ' that.
        Dim k As New KontaktStruktura
        If classKontakti.cacheKontakti Is Nothing OrElse BrojKartice.Trim = "" Then Return k
        ' The number is trimmed and apostrophes are doubled for the Select filter; if several rows
        ' share the number, the last one fills the structure.
        For Each tmpRow As DataRow In classKontakti.cacheKontakti.Select("BrojKartice='" & BrojKartice.Trim.Replace("'", "''") & "'")
            k.brojKartice = tmpRow("BrojKartice")
            k.grupaKartice = tmpRow("GrupaKartice")
            k.ime = NullToPrazno(tmpRow("Ime"))
            k.prezime = NullToPrazno(tmpRow("Prezime"))
            k.kontaktID = tmpRow("KontaktID")
        Next
        Return k
    End Function

    ''' <summary>Stanje bodova kontakta (StanjeBodova); 0 kad poziv ne uspije.</summary>
    Friend Function Stanje(ByVal KontaktID As Integer) As Decimal
        ' Created before Try so the catch can Abort it.
        Dim ws = Klijent()
        Try
            ' The value is assigned through the function's name and returned at End Function after
            ' the client is closed.
            Stanje = ws.StanjeBodova(gFirmaGUID, KontaktID)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("MALPrenosBodova-StanjeBodova", ex.ToString)
            Return 0
        End Try
    End Function

    Private Sub txtSaKartice_Validated(sender As Object, e As EventArgs) Handles txtSaKartice.Validated
        mySaKartice = NadjiKarticu(txtSaKartice.Text)
        ' Balance and label are reset first, so an unknown card leaves no earlier card's balance
        ' behind.
        myStanje = 0
        lblSaIme.Text = ""
        If String.IsNullOrEmpty(mySaKartice.brojKartice) Then Exit Sub
        myStanje = Stanje(mySaKartice.kontaktID)
        lblSaIme.Text = mySaKartice.prezime & " " & mySaKartice.ime & " (" & FMDec(myStanje, 2) & ")"
    End Sub

    Private Sub txtNaKarticu_Validated(sender As Object, e As EventArgs) Handles txtNaKarticu.Validated
        myNaKarticu = NadjiKarticu(txtNaKarticu.Text)
        ' The target card needs no balance, so no service call is made.
        lblNaIme.Text = If(String.IsNullOrEmpty(myNaKarticu.brojKartice), "", myNaKarticu.prezime & " " & myNaKarticu.ime)
    End Sub

    Friend Function Prenesi() As Boolean
        ' An empty editor gives 0, which the amount check below refuses.
        Dim Bodovi As Decimal = NullToNula(seBodovi.EditValue)
        If String.IsNullOrEmpty(mySaKartice.brojKartice) Then
            WarningMessage(lblSaKartice.Text & "?")
            txtSaKartice.Focus()
            Return False
        End If
        ' A missing target, or the same card as the source, is refused.
        If String.IsNullOrEmpty(myNaKarticu.brojKartice) OrElse myNaKarticu.brojKartice = mySaKartice.brojKartice Then
            WarningMessage(lblNaKarticu.Text & "?")
            txtNaKarticu.Focus()
            Return False
        End If
        ' For example, with myStanje 150, amounts of 0 or 150.5 are refused and 150 is accepted.
        If Bodovi <= 0 OrElse Bodovi > myStanje Then
            WarningMessage(lblBrojBodova.Text & ": " & FMDec(myStanje, 2))
            seBodovi.Focus()
            Return False
        End If
        ' A note of only spaces counts as empty.
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            WarningMessage(LR(176) & vbCrLf & " - " & lblNapomena.Text)
            txtNapomena.Focus()
            Return False
        End If

        Dim bodoviDT As New DataTable("Bodovi")
        bodoviDT.Columns.Add("MAL_RMZ_ID", GetType(Int32))
        bodoviDT.Columns.Add("MAL_KARTICA", GetType(String))
        bodoviDT.Columns.Add("MAL_POTROSACID", GetType(Integer))
        bodoviDT.Columns.Add("MAL_BROJBODOVA", GetType(Decimal))
        bodoviDT.Columns.Add("MAL_PRODAVNICA", GetType(Short))
        bodoviDT.Columns.Add("MAL_NAPOMENA", GetType(String))
        bodoviDT.Columns.Add("MAL_VRSTATRANSAKCIJE", GetType(Short))
        bodoviDT.Columns.Add("USERID", GetType(Guid))
        Dim Korisnik As Guid = Guid.Empty
        ' When the user id doesn't parse as a Guid, TryParse leaves Korisnik as Guid.Empty and
        ' both rows carry that.
        Guid.TryParse(NullToPrazno(GetUser.UserID), Korisnik)
        ' Values follow the column order above; the rows differ only in card, contact and sign,
        ' e.g. moving 50 writes -50 for the source and 50 for the target.
        bodoviDT.Rows.Add(-3, mySaKartice.brojKartice, mySaKartice.kontaktID, -Bodovi, 0, txtNapomena.Text, 3, Korisnik)
        bodoviDT.Rows.Add(-3, myNaKarticu.brojKartice, myNaKarticu.kontaktID, Bodovi, 0, txtNapomena.Text, 3, Korisnik)

        Dim webMessage As String = ""
        Dim ws = Klijent()
        Try
            ' A non-blank webMessage after the call counts as failure.
            ws.PrenesiBodove(gFirmaGUID, bodoviDT, True, webMessage)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("MALPrenosBodova-Prenesi", ex.ToString)
            WarningMessage("Prenos bodova nije uspio!")
            Return False
        End Try
        If Not String.IsNullOrWhiteSpace(webMessage) Then
            ' On failure the fields are kept so the user can correct them and retry.
            WarningMessage(webMessage)
            Return False
        End If
        OKMessage(LR(3335, -1))
        ' Setting Text does not raise Validated, so the structures and labels are reset here
        ' directly.
        txtSaKartice.Text = "" : txtNaKarticu.Text = "" : txtNapomena.Text = ""
        mySaKartice = New KontaktStruktura : myNaKarticu = New KontaktStruktura
        lblSaIme.Text = "" : lblNaIme.Text = ""
        seBodovi.EditValue = 0
        Return True
    End Function

    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        Prenesi()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
End Class
