' Shows a customer card's point balance and history and, when allowed, spends points against the
' current bill. On load the form fills its labels, then UcitajStanje fetches the balance either
' directly from the club service or, for a TabCO card, on a thread-pool thread whose answer
' arrives later in SlusanjeTabCO_Odgovora. Both paths store the points in myStanje and then rerun
' OmoguciKoristenje, which enables spending and prefills the amount. Iskoristi checks the entered
' amount against myStanje and totalRacuna before handing it to the caller's callback.
Imports System.ServiceModel

''' <summary>
''' Pregled potrosacke kartice kupca u POS kasi (myKont): stanje bodova kroz StanjeBodova i promet kroz
''' PregledBodova kluba potrosaca, ili za TabCO karticu (isTabCOPoziv, tabCOKartica) stanje kroz
''' classTabCO.Balance, koje stize u SlusanjeTabCO_Odgovora. Na kartici sa bodovima (vrstaKartice 1)
''' i uz KoristenjeBodovaCallback bodovi do iznosa racuna (totalRacuna) placaju racun; Ponisti
''' karticu skida karticu sa racuna kroz DummyCallback.
''' </summary>
Public Class PotrosackaKarticaPregled
    Friend totalRacuna As Decimal = 0
    Friend vrstaKartice As Short = 0
    Friend DummyCallback As SetNapomeneDelegat
    Friend KoristenjeBodovaCallback As SetDecimalDelegat
    Friend myKont As KontaktStruktura
    Friend isTabCOPoziv As Boolean = False
    Friend tabCOKartica As String = ""
    ''' <summary>
    ''' Last known point balance. It stays 0 until a balance answer arrives, which keeps spending
    ''' disabled.
    ''' </summary>
    Private myStanje As Decimal = 0

    Private Sub PotrosackaKarticaPregled_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = LR(3317, -1)
        btnIzlaz.Text = LR(56, 1)
        If isTabCOPoziv Then
            lblKartica.Text = tabCOKartica
        Else
            lblKartica.Text = myKont.brojKartice & " - " & myKont.prezime & " " & myKont.ime
        End If
        lblStanje.Text = ""
        seIznos.EditValue = 0
        ' This runs before any balance is known, so the spending controls start disabled.
        ' UcitajStanje or the TabCO answer enables them once points arrive.
        OmoguciKoristenje()
        UcitajStanje()
    End Sub

    Private Sub OmoguciKoristenje()
        ' Spending needs all four conditions: card type 1, a callback to receive the amount, a
        ' positive bill and a positive balance.
        Dim moze As Boolean = vrstaKartice = 1 AndAlso KoristenjeBodovaCallback IsNot Nothing AndAlso totalRacuna > 0 AndAlso myStanje > 0
        btnIskoristi.Enabled = moze
        seIznos.Enabled = moze
        ' Prefills the largest amount that can be spent. For example, 120 points against a bill of
        ' 85.50 gives 85.50.
        If moze Then seIznos.EditValue = FMDec(Math.Min(myStanje, totalRacuna), 2)
    End Sub

    Friend Sub UcitajStanje()
        If isTabCOPoziv Then
            Dim tab As New classTabCO(Me, "potrosackakarticapregled")
            Dim kartica As String = tabCOKartica
            ' The card number is copied into a local, so the queued lambda reads that copy rather
            ' than the field. The method returns at once, and the result comes back through the
            ' TabCO listener methods.
            System.Threading.ThreadPool.QueueUserWorkItem(Sub(o) tab.Balance(kartica))
            Exit Sub
        End If
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim ds As DataSet
        Try
            ' Both calls must succeed. Any exception reports the error and leaves the label, the
            ' grid and the spending controls as they were.
            myStanje = ws.StanjeBodova(gFirmaGUID, myKont.kontaktID)
            ds = ws.PregledBodova(gFirmaGUID, myKont.kontaktID)
            ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("PotrosackaKarticaPregled-UcitajStanje", ex.ToString)
            Exit Sub
        End Try
        lblStanje.Text = "Stanje bodova: " & FMDec(myStanje, 2)
        ' Only the first table of the answer is shown.
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
        OmoguciKoristenje()
    End Sub

    ''' <summary>TabCO balance answer (called on this form's thread by classTabCO).</summary>
    Friend Sub SlusanjeTabCO_Odgovora(ByVal odgovor As RespGetBalanceTabCo)
        If odgovor Is Nothing Then Exit Sub
        ' A failed or empty answer shows the service's error text and keeps the old balance.
        If Not odgovor.success OrElse odgovor.payload Is Nothing Then
            WarningMessage(NullToPrazno(odgovor.errorMessage))
            Exit Sub
        End If
        ' Only the point balance feeds spending. The cash balance is displayed but not stored.
        myStanje = odgovor.payload.pointBalance
        lblStanje.Text = "Stanje bodova: " & FMDec(odgovor.payload.pointBalance, 2) & "   Stanje: " & FMDec(odgovor.payload.cashBalance, 2)
        OmoguciKoristenje()
    End Sub

    Friend Sub SlusanjeTabCO_ErroriRazni(ByVal greska As String, ByVal dodatnoObjasnjenje As String)
        WarningMessage(greska & If(String.IsNullOrEmpty(dodatnoObjasnjenje), "", vbCrLf & dodatnoObjasnjenje))
    End Sub

    Friend Function Iskoristi() As Boolean
        Dim iznos As Decimal = NullToNula(seIznos.EditValue)
        ' Zero, negative, or an amount over either limit is refused, and the user sees the maximum
        ' allowed. For example, a balance of 50 and a bill of 80 shows 50.00.
        If iznos <= 0 OrElse iznos > myStanje OrElse iznos > totalRacuna Then
            WarningMessage(lblIznos.Text & ": " & FMDec(Math.Min(myStanje, totalRacuna), 2))
            Return False
        End If
        ' The caller receives the amount rounded to two decimals. DialogResult OK then tells the
        ' caller that points were used.
        KoristenjeBodovaCallback.Invoke(FMDec(iznos, 2))
        Me.DialogResult = DialogResult.OK
        Return True
    End Function

    Private Sub btnIskoristi_Click(sender As Object, e As EventArgs) Handles btnIskoristi.Click
        If Iskoristi() Then Me.Close()
    End Sub

    Private Sub btnPonisti_Click(sender As Object, e As EventArgs) Handles btnPonisti.Click
        ' The callback is optional. Without one, the button only closes the form.
        If DummyCallback IsNot Nothing Then DummyCallback.Invoke("")
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
