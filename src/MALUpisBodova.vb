' Lets an operator add loyalty points straight to a member card and send them to the
' CloudKlubPotrosaca web service. On load, the form fills the contact cache on a background
' delegate thread if the cache is missing or empty, and shows a busy indicator until the cache has
' rows. Leaving the card box looks the number up in that cache, fills myNaKarticu and asks the
' service for the card's balance on another thread, which returns to the UI through
' UpdateUISafeThread. btnUpis_Click needs a found card, a note and a nonzero amount before it
' sends one row to SnimiBodove.
Imports System.Data.OleDb
Imports System.ServiceModel

Public Class MALUpisBodova
    ''' <summary>
    ''' Holds the card found by txtNaKarticu_Validated and is reset to an empty structure on each
    ''' validation and after a successful save; btnUpis_Click reads brojKartice and kontaktID from
    ''' it.
    ''' </summary>
    Dim myNaKarticu As KontaktStruktura
    Private Delegate Sub ExecuteCacheDelegat()
    Private Delegate Sub UpdateLblDelegat()
    Private Delegate Sub ExecuteStanjeDelegat()
    Private Delegate Sub UpdateUIDelegat(broj As Decimal)
    Private Sub MALUpisBodova_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()
        ceBodovi.EditValue = FMDec(0, 2)
        lblNaIme.Text = ""

        ' The Nothing and zero-row branches start the same background refresh; only a cache that
        ' already has rows goes straight to the label refresh.
        If classKontakti.cacheKontakti Is Nothing Then
            ProgresStanja.Visible = True

            'osvježavanje cache-a u drugom Threadu
            Dim delPozovi As ExecuteCacheDelegat = New ExecuteCacheDelegat(AddressOf PozoviCacheKontakti)
            ' BeginInvoke runs PozoviCacheKontakti on a thread-pool thread, and
            ' CacheKontaktiCallback then runs on that worker thread, which is why it has to
            ' marshal back to the UI.
            delPozovi.BeginInvoke(AddressOf CacheKontaktiCallback, delPozovi)

        ElseIf classKontakti.cacheKontakti.Rows.Count = 0 Then
            ProgresStanja.Visible = True

            'osvježavanje cache-a u drugom Threadu
            Dim delPozovi As ExecuteCacheDelegat = New ExecuteCacheDelegat(AddressOf PozoviCacheKontakti)
            delPozovi.BeginInvoke(AddressOf CacheKontaktiCallback, delPozovi)
        Else
            'osvježavanje labela kod postojećeg cache-a
            OsvjeziLabeleSafeThread()
        End If
    End Sub

    Private Sub Resursi()
        ' Most captions come from LR, but the two points labels get fixed texts.
        Me.Text = LR(3336, -1)
        lblTip.Text = LR(3339, -1)
        btnIzlaz.Text = LR(15, 0)
        btnUpis.Text = LR(3336, 0)
        lblNaKarticu.Text = LR(2460, -1)
        lblStanjeBodova.Text = "Stanje bodova: 0"
        lblBrojBodova.Text = "Novi bodovi"
        lblNapomena.Text = LR(290, -1)
    End Sub
    Private Sub btnUpis_Click(sender As Object, e As EventArgs) Handles btnUpis.Click
        'provjera ulaza u formu
        If myNaKarticu.brojKartice = "" Then
            WarningMessage("Morate upisati karticu na koju dodajete bodove!")
            txtNaKarticu.Focus()
            Exit Sub
        End If
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            WarningMessage("Uz ovu akciju je obavezan upis napomene!")
            txtNapomena.Focus()
            Exit Sub
        End If
        ' Only an exact zero is rejected, so a negative amount passes this check.
        If ceBodovi.EditValue = 0 Then
            WarningMessage("Upišite broj bodova!")
            ceBodovi.Focus()
            Exit Sub
        End If

        ' The column names and types form the row layout that SnimiBodove receives, with one row
        ' per save.
        Dim bodoviDT As New DataTable("Bodovi")
        bodoviDT.Columns.Add("MAL_RMZ_ID", GetType(Int32))
        bodoviDT.Columns.Add("MAL_KARTICA", GetType(String))
        bodoviDT.Columns.Add("MAL_POTROSACID", GetType(Integer))
        bodoviDT.Columns.Add("MAL_BROJBODOVA", GetType(Decimal))
        bodoviDT.Columns.Add("MAL_PRODAVNICA", GetType(Short))
        bodoviDT.Columns.Add("MAL_NAPOMENA", GetType(String))
        bodoviDT.Columns.Add("MAL_VRSTATRANSAKCIJE", GetType(Short))
        bodoviDT.Columns.Add("USERID", GetType(Guid))

        'kreiram novi row
        Dim bodoviDR As DataRow = bodoviDT.NewRow
        bodoviDR("MAL_RMZ_ID") = -3 'ID za direktan upis bodova
        bodoviDR("MAL_KARTICA") = myNaKarticu.brojKartice
        bodoviDR("MAL_POTROSACID") = myNaKarticu.kontaktID
        bodoviDR("MAL_BROJBODOVA") = ceBodovi.EditValue
        bodoviDR("MAL_PRODAVNICA") = 0 'prodavnica 0
        bodoviDR("MAL_NAPOMENA") = txtNapomena.Text
        bodoviDR("MAL_VRSTATRANSAKCIJE") = 3 'transakcija upisa novih
        ' This conversion runs before the Try, so a failure here is not caught by the handler
        ' below.
        bodoviDR("USERID") = New Guid(GetUser.UserID)

        'dodajem row u DT
        bodoviDT.Rows.Add(bodoviDR)

        'poziv na web-service
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))

        Dim webMessage As String = ""
        Try
            ' After the call, a non-empty webMessage is treated as the service's error text, and
            ' an empty one means the save succeeded.
            ws.SnimiBodove(gFirmaGUID, bodoviDT, True, webMessage)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(webMessage) Then
                'poruka u slučaju greške
                WarningMessage(webMessage)
            Else
                ' Fields are cleared only on success, so after a warning the operator can correct
                ' the entries and retry.
                OKMessage("Upis novih bodova završen!")

                'resetiram polja
                ceBodovi.EditValue = FMDec(0, 2)
                txtNaKarticu.Text = ""
                myNaKarticu = New KontaktStruktura
                lblNaIme.Text = ""
                lblStanjeBodova.Text = "Stanje bodova: 0"
                txtNapomena.Text = ""
            End If
        Catch ex As Exception
            ' Abort is used instead of Close on failure, because closing a faulted WCF channel can
            ' itself throw.
            ws.Abort()
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            WarningMessage("Upis bodova nije uspio!")
        End Try
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub txtovi_GotFocus(sender As Object, e As EventArgs) Handles txtNaKarticu.GotFocus, txtNapomena.GotFocus
        ' sender is typed as Object, so SelectAll is late-bound and works for both text boxes that
        ' share this handler.
        sender.SelectAll()
    End Sub

    Private Sub txtNaKarticu_Validated(sender As Object, e As EventArgs) Handles txtNaKarticu.Validated
        ' Clearing first means a short or unknown number leaves no card selected, and
        ' btnUpis_Click will then refuse to save.
        myNaKarticu = New KontaktStruktura
        lblNaIme.Text = ""
        lblStanjeBodova.Text = "Stanje bodova: 0"
        'provjera je li je upisana kartica
        If txtNaKarticu.Text.Length > 5 Then
            If Not classKontakti.cacheKontakti Is Nothing Then
                'provjera je li je kartica važeća
                Dim tmpRows() As DataRow = classKontakti.cacheKontakti.Select("BrojKartice='" & txtNaKarticu.Text.Replace("'", "''") & "'")
                ' If several rows match, the last one wins. With no match, myNaKarticu stays
                ' empty.
                For Each tmpRow As DataRow In tmpRows
                    myNaKarticu.brojKartice = tmpRow("BrojKartice")
                    myNaKarticu.grupaKartice = tmpRow("GrupaKartice")
                    myNaKarticu.ime = tmpRow("Ime")
                    myNaKarticu.prezime = tmpRow("Prezime")
                    myNaKarticu.kontaktID = tmpRow("KontaktID")
                    lblNaIme.Text = myNaKarticu.prezime & " " & myNaKarticu.ime
                Next
                ' The balance is fetched only when the lookup filled a card number.
                If Not String.IsNullOrWhiteSpace(myNaKarticu.brojKartice) Then
                    'prikaz busy-indicatora
                    ProgresStanja.Visible = True
                    Dim delStanje As New ExecuteStanjeDelegat(AddressOf StanjeBodovaKartice)
                    ' The balance call is fire-and-forget. The result comes back through
                    ' UpdateUISafeThread, and a failure is logged and hides the indicator.
                    delStanje.BeginInvoke(Nothing, Nothing)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on a worker thread, so it touches no control directly: on success the balance goes
    ''' through UpdateUISafeThread, and on failure the indicator is hidden through Me.Invoke.
    ''' </summary>
    Private Sub StanjeBodovaKartice()
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))

        Dim stanjeBod As Decimal = 0D
        Try
            stanjeBod = ws.StanjeBodova(gFirmaGUID, myNaKarticu.kontaktID)
            ws.Close()
            UpdateUISafeThread(stanjeBod)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage(String.Format("{0}-{1}", Me.GetType().Name, System.Reflection.MethodBase.GetCurrentMethod().Name), ex.ToString)
            Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() ProgresStanja.Visible = False))
        End Try
    End Sub
    ''' <summary>
    ''' When called from the worker thread, it calls itself again on the label's UI thread with the
    ''' balance in an object array, and that second pass takes the Else branch; for example, 12.5
    ''' shows as "Stanje bodova: 12.5" with the current culture's decimal separator.
    ''' </summary>
    Private Sub UpdateUISafeThread(broj As Decimal)
        If Me.lblStanjeBodova.InvokeRequired Then
            Dim d As New UpdateUIDelegat(AddressOf UpdateUISafeThread)
            Dim tmp() As Object = {broj}
            Me.lblStanjeBodova.Invoke(d, tmp)
        Else
            'skrivam busy-indicator
            ProgresStanja.Visible = False
            Me.lblStanjeBodova.Text = "Stanje bodova: " & broj
        End If
    End Sub
    Private Sub PozoviCacheKontakti()
        'puni se cache kontakti
        System.Threading.Thread.Sleep(3 * 1000)
        classKontakti.QueueKontakti()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread when PozoviCacheKontakti finishes, whether or not the refresh
    ''' succeeded.
    ''' </summary>
    Private Sub CacheKontaktiCallback(rezultat As IAsyncResult)
        OsvjeziLabeleSafeThread()
    End Sub
    Private Sub OsvjeziLabeleSafeThread()
        ' Uses the same pattern as UpdateUISafeThread: a call from a worker thread re-enters
        ' itself on the UI thread.
        If Me.lblNaIme.InvokeRequired Then
            Dim d As New UpdateLblDelegat(AddressOf OsvjeziLabeleSafeThread)
            Me.lblNaIme.Invoke(d)
        Else
            ' If the cache is still empty after the refresh, the busy indicator stays visible.
            If classKontakti.cacheKontakti.Rows.Count > 0 Then
                'skrivam busy-indicator
                ProgresStanja.Visible = False
            End If
        End If
    End Sub
End Class
