' Handles the buttons, lookups and price fields of a single visit form. Most actions first call
' Snimi and only go on when it returns True: they reset the form, close it, or open a dependent
' window tied to MyID. Picker dialogs get a delegate and hand their choice back through a callback
' that fills this form's editors. Price, discount percent and discounted price are kept in step:
' choosing a service resets them, and a partner plus a service fetches a discount. Leaving any one
' of the three fields recalculates its counterpart. Change handlers return early while myLoading
' is set, so loading a record does not overwrite its stored values.
Imports LineWin
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.modConstants


Partial Public Class PosjeteSingleWin
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Events etc "

    ''' <summary>
    ''' Saves first; only a successful save switches the form to a blank new record (MyID -1, IsNew)
    ''' through NovaPosjeta, so a failed save leaves the current entry untouched.
    ''' </summary>
    Private Sub btnNew_Click(sender As System.Object, e As System.EventArgs) Handles btnNew.Click
        If Snimi() Then
            MyID = -1
            IsNew = True
            NovaPosjeta()

            deDatum.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Like btnNew, but it keeps every field not reset below, such as dates, room, service and
    ''' price. Only guest-specific data is blanked, giving a new record pre-filled from the one just
    ''' saved.
    ''' </summary>
    Private Sub btnNewCopy_Click(sender As Object, e As EventArgs) Handles btnNewCopy.Click

        If Snimi() Then

            MyID = -1
            IsNew = True

            seBroj.EditValue = 0
            gboGost.EditValue = Nothing

            txtOsobaIme.Text = ""
            txtAdresa.Text = ""
            cboStatus.EditValue = 0
            txtNapomenaRez.Text = ""
            cePomocniKrevet.Checked = False
            seDjete.EditValue = 0
            txtExtraUsluge.Text = ""
            ' Quantity goes back to 1 and status to 0, the same starting values a copied record
            ' needs before a room or type is chosen again.
            seKol.EditValue = 1

            deDatum.Focus()

        End If

    End Sub


    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' The form closes only on a successful save, so a failed save keeps the form open with the
        ' entered data.
        If Snimi() Then Me.Close()
    End Sub

    ''' <summary>
    ''' The same partner dialog serves the guest, company and agency buttons; only the callback
    ''' differs, and it decides which lookup receives the chosen code.
    ''' </summary>
    Private Sub btnGost_Click(sender As Object, e As EventArgs) Handles btnGost.Click
        fPartneri = New PartneriForm(1)
        fPartneri.SetPartnerCallBack = AddressOf GostCallBack
        fPartneri.ShowDialog(Me)
        fPartneri.Close()
    End Sub

    Private Sub GostCallBack(NovaSifra As String, Naziv As String)
        ' Reloads the partner list before assigning the code, so a partner just created in the
        ' dialog can be found by the lookup.
        PopulateRepositoryFirme()
        gboGost.EditValue = NovaSifra
    End Sub

    ''' <summary>
    ''' Opens the resource picker in type mode with isKol True and the same callback as btnSoba;
    ''' when it returns no room ID, the returned quantity is kept.
    ''' </summary>
    Private Sub btnTipKatManager_Click(sender As Object, e As EventArgs) Handles btnTipKatManager.Click
        Dim MyOdDat As Date
        Dim MyDoDat As Date
        Dim myTip As String
        Dim myKat As String

        MyOdDat = CDate(deOdRez.EditValue)
        MyDoDat = CDate(deDoRez.EditValue)
        myTip = NullToPrazno(cboTip.EditValue)
        myKat = NullToPrazno(cboKat.EditValue)

        ' Short stays widen only the picker's search range. For example, the 1st to the 3rd is 2
        ' days, so the range becomes the 1st to the 13th; the form's own dates are not changed.
        If DateDiff(DateInterval.Day, MyOdDat, MyDoDat) <= 2 Then MyDoDat = DateAdd(DateInterval.Day, 10, MyDoDat)  ' Da bi dobio sobu kad traje noć 

        fResources = New ResourcesForm
        fResources.myPosiljalac = "Tip"
        fResources.MyOdDat = MyOdDat
        fResources.MyDoDat = MyDoDat
        fResources.MyTip = myTip
        fResources.MyKat = myKat
        fResources.isKol = True
        fResources.MyDS = Nothing
        fResources.SetResourcesCallBack = AddressOf ResourcesCallBack
        fResources.ShowDialog(Me)
        fResources.Close()

    End Sub

    ''' <summary>
    ''' Room mode differs from btnTipKatManager by isKol False and by passing the type and category
    ''' values without NullToPrazno.
    ''' </summary>
    Private Sub btnSoba_Click(sender As Object, e As EventArgs) Handles btnSoba.Click

        Dim MyOdDat As Date
        Dim MyDoDat As Date
        Dim myTip As String
        Dim myKat As String

        MyOdDat = CDate(deOdRez.EditValue)
        MyDoDat = CDate(deDoRez.EditValue)
        myTip = cboTip.EditValue
        myKat = cboKat.EditValue

        If DateDiff(DateInterval.Day, MyOdDat, MyDoDat) <= 2 Then MyDoDat = DateAdd(DateInterval.Day, 10, MyDoDat)  ' Da bi dobio sobu kad traje noć 

        fResources = New ResourcesForm
        fResources.myPosiljalac = "Soba"
        fResources.MyOdDat = MyOdDat
        fResources.MyDoDat = MyDoDat
        fResources.isKol = False
        fResources.MyTip = myTip
        fResources.MyKat = myKat
        fResources.MyDS = Nothing
        fResources.SetResourcesCallBack = AddressOf ResourcesCallBack
        fResources.ShowDialog(Me)
        fResources.Close()

    End Sub

    ''' <summary>
    ''' Applies the picker's result to the room, type, category, service, price, dates and quantity
    ''' fields.
    ''' </summary>
    Private Sub ResourcesCallBack(SobaID As Integer, Tip As String, Kat As String, SifraUsluge As String, Cijena As Decimal, OdDat As Date, DoDat As Date, Kol As Integer)

        If SobaID = 0 Then
            gboSoba.EditValue = Nothing
        Else
            gboSoba.EditValue = SobaID
        End If

        cboTip.EditValue = Tip
        cboKat.EditValue = Kat

        ' A zero or negative price clears the service and shows 0 formatted to gZ decimals.
        ' Otherwise the service is set and Vrati_PostaviCijenu recomputes the discount for it.
        If Cijena > 0 Then
            gboUsluga.EditValue = SifraUsluge
            ceCijena.EditValue = FormatNumber(Cijena, gZ)
            Vrati_PostaviCijenu()
        Else
            gboUsluga.EditValue = Nothing
            ceCijena.EditValue = FormatNumber(0, gZ)
        End If

        ' Comparing a Date with Nothing tests against the default Date, so the dates are copied
        ' only when the picker returned real ones.
        If OdDat <> Nothing Then

            deOdRez.EditValue = FormatDateTime(OdDat, vbShortDate)
            teOdRez.EditValue = FormatDateTime(OdDat, vbShortTime)

            deDoRez.EditValue = FormatDateTime(DoDat, vbShortDate)
            teDoRez.EditValue = FormatDateTime(DoDat, vbShortTime)

            ' For walk-in calls the stay fields (Bor) are set to the same dates and times as the
            ' reservation fields (Rez).
            If MyVrstaPoziva = PosjetaVrstaPoziva.WalkIn Then
                deOdBor.EditValue = deOdRez.EditValue
                teOdBor.EditValue = teOdRez.EditValue
                deDoBor.EditValue = deDoRez.EditValue
                teDoBor.EditValue = teDoRez.EditValue
            End If

        End If

        ' A specific room always means quantity 1; without a room the picker's count Kol is used.
        If SobaID = 0 Then
            seKol.EditValue = Kol
        Else
            seKol.EditValue = 1
        End If

    End Sub

    Private Sub btnExtraUsluge_Click(sender As Object, e As EventArgs) Handles btnExtraUsluge.Click

        Dim fExtra As ExtraSingle
        Dim OsobaIme As String
        Dim FrontDeskBasePartnerGUID As String

        ' New visits are saved first, so that MyID passed to the extras window as myPOSS_ID refers
        ' to a stored record.
        If IsNew Then
            If Not Snimi() Then Exit Sub
        End If


        ' The name falls back in this order: typed name, guest, company, agency, event text,
        ' reservation note, and finally the logged-in user's surname and first name.
        If txtOsobaIme.Text <> "" Then
            OsobaIme = txtOsobaIme.Text
        ElseIf gboGost.Text <> "" Then
            OsobaIme = GetPartnerName(gboGost.EditValue)
        ElseIf gboFirma.Text <> "" Then
            OsobaIme = GetPartnerName(gboFirma.EditValue)
        ElseIf gboAgencija.Text <> "" Then
            OsobaIme = GetPartnerName(gboAgencija.EditValue)
        ElseIf gboDogadjaj.Text <> "" Then
            OsobaIme = gboDogadjaj.Text
        ElseIf NullToPrazno(txtNapomenaRez.Text) <> "" Then
            OsobaIme = txtNapomenaRez.Text
        Else
            OsobaIme = GetUser.Prezime & " " & GetUser.Ime
        End If


        ' Partner priority is guest, then company, then agency, with an empty string when none is
        ' chosen.
        If gboGost.Text <> "" Then
            FrontDeskBasePartnerGUID = gboGost.EditValue
        ElseIf gboFirma.Text <> "" Then
            FrontDeskBasePartnerGUID = gboFirma.EditValue
        ElseIf gboAgencija.Text <> "" Then
            FrontDeskBasePartnerGUID = gboAgencija.EditValue
        Else
            FrontDeskBasePartnerGUID = ""
        End If

        ' Extras open only when online. ExtraSingle is shown non-modally and reports back through
        ' ExtraCallBack, which refreshes the summary text.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            SetHourGlass(True)
            fExtra = New ExtraSingle
            fExtra.Owner = Me
            fExtra.myVrsta = 2
            fExtra.myLockedVrsta = True
            fExtra.myPOSS_ID = MyID
            fExtra.myZ_ID = -1
            fExtra.myCallback = AddressOf ExtraCallBack
            fExtra.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub ExtraCallBack()
        ' Rebuilds the extras summary for the current MyID whenever the extras window calls back.
        txtExtraUsluge.Text = RefreshExtra(MyID)
    End Sub

    Private Sub btnDogadjaj_Click(sender As Object, e As EventArgs) Handles btnDogadjaj.Click
        ' Opens the event dialog in "New" mode; EventsCallBack reloads the event list before
        ' selecting the returned code, so a new event can be found by the lookup.
        fEvents = New EventsForm
        fEvents.myPosiljalac = "New"
        fEvents.SetEventsCallBack = AddressOf EventsCallBack
        fEvents.ShowDialog(Me)
        fEvents.Close()
    End Sub

    Private Sub EventsCallBack(NovaSifra As Integer)
        PopulateRepositoryEvents()
        gboDogadjaj.EditValue = NovaSifra
    End Sub

    Private Sub btnFirma_Click(sender As Object, e As EventArgs) Handles btnFirma.Click
        fPartneri = New PartneriForm(1)
        fPartneri.SetPartnerCallBack = AddressOf FirmaCallBack
        fPartneri.ShowDialog(Me)
        fPartneri.Close()
    End Sub

    Private Sub FirmaCallBack(NovaSifra As String, Naziv As String)
        PopulateRepositoryFirme()
        gboFirma.EditValue = NovaSifra
    End Sub

    Private Sub btnAgencija_Click(sender As Object, e As EventArgs) Handles btnAgencija.Click
        fPartneri = New PartneriForm(1)
        fPartneri.SetPartnerCallBack = AddressOf AgencijaCallBack
        fPartneri.ShowDialog(Me)
        fPartneri.Close()
    End Sub

    Private Sub AgencijaCallBack(NovaSifra As String, Naziv As String)
        PopulateRepositoryFirme()
        gboAgencija.EditValue = NovaSifra
    End Sub

#End Region

#Region " Functions "

    ''' <summary>
    ''' Saves before building the voucher report, so the report built from MyID reads the current
    ''' record; it is then shown in a ribbon preview window.
    ''' </summary>
    Private Sub Vauchers()

        Dim report As DevExpress.XtraReports.UI.XtraReport

        If Snimi() Then

            report = New VauchersReport(MyID)

            ' Show the report's preview. 

            Dim Tool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(report)

            Tool.ShowRibbonPreview()

        End If

    End Sub

    ''' <summary>
    ''' Picks the partner in the same guest, company, agency order and asks classPopust for the
    ''' total discount on the selected service at the reservation start date. Without both a partner
    ''' and a service, the discount is reset to 0. In either case the discounted price is recomputed
    ''' afterwards.
    ''' </summary>
    Private Sub Vrati_PostaviCijenu()

        ' Ovo ide za Cijenu
        Dim myCompID As String = ""

        If gboGost.Text <> "" Then
            myCompID = gboGost.EditValue
        ElseIf gboFirma.Text <> "" Then
            myCompID = gboFirma.EditValue
        ElseIf gboAgencija.Text <> "" Then
            myCompID = gboAgencija.EditValue
        End If

        If myCompID <> "" AndAlso gboUsluga.Text <> "" Then

            Dim myPopust As New classPolitike.classPopust(myCompID, gboUsluga.EditValue, CDate(deOdRez.EditValue), "", "", "", "", "", 0, 1, 1, 0D, 0D, 0D)

            ' The discount percent keeps one more decimal place than prices (gZ + 1).
            cePopustPos.EditValue = FMDec(myPopust.PopustUkupno, gZ + 1)

        Else

            cePopustPos.EditValue = 0D

        End If

        Vrati_RacunajCijenu()

    End Sub

    ''' <summary>
    ''' Discounted price is price minus price times percent / 100, rounded to gZ decimals; for
    ''' example, 100 at 15 percent gives 85.
    ''' </summary>
    Private Sub Vrati_RacunajCijenu()
        ceCijenaPopust.EditValue = FMDec(ceCijena.EditValue - ceCijena.EditValue * cePopustPos.EditValue / 100, gZ)
    End Sub

#End Region


#Region " Cijena I Popust "

    Private Sub ceCijena_LostFocus(sender As Object, e As EventArgs) Handles ceCijena.LostFocus
        Vrati_RacunajCijenu()
    End Sub

    Private Sub cePopustPos_LostFocus(sender As Object, e As EventArgs) Handles cePopustPos.LostFocus
        Vrati_RacunajCijenu()
    End Sub

    ''' <summary>
    ''' Works in the reverse direction, deriving the percent from an entered discounted price: 100
    ''' and 85 give (1 - 0.85) * 100 = 15. A zero price yields 0 instead of dividing by zero.
    ''' </summary>
    Private Sub ceCijenaPopust_LostFocus(sender As Object, e As EventArgs) Handles ceCijenaPopust.LostFocus

        If ceCijena.EditValue <> 0 Then
            cePopustPos.EditValue = FMDec((1 - ceCijenaPopust.EditValue / ceCijena.EditValue) * 100, gZ + 1)
        Else
            cePopustPos.EditValue = 0
        End If

    End Sub


#End Region

#Region " ToolTipovi Za LookUpEdit "

    ''' <summary>
    ''' Clicking a label clears its matching lookup; the other label handlers below follow the same
    ''' pattern.
    ''' </summary>
    Private Sub lblGost_Click(sender As Object, e As EventArgs) Handles lblGost.Click
        gboGost.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Choosing a guest copies the name, the address (street, zip, city) and the country into the
    ''' form, overwriting typed values. This is skipped while the record loads.
    ''' </summary>
    Private Sub gboGost_EditValueChanged(sender As Object, e As EventArgs) Handles gboGost.EditValueChanged

        Dim myPartner As classPartneri

        If myLoading Then Exit Sub

        myPartner = New classPartneri(gboGost.EditValue)

        If Not myPartner Is Nothing Then
            txtOsobaIme.Text = myPartner.Naziv
            txtAdresa.Text = myPartner.Ulica & " " & myPartner.Zip & " " & myPartner.GradIme
            cboDrzava.EditValue = myPartner.DrzavaPartnera
        End If

        myPartner.Dispose()

    End Sub


    Private Sub lblUsluga_Click(sender As Object, e As EventArgs) Handles lblUsluga.Click
        gboUsluga.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' A new service loads its price from the price list for gHotel_SkladisteID and resets the
    ''' discount to 0, so price and discounted price start equal.
    ''' </summary>
    Private Sub gboUsluga_EditValueChanged(sender As Object, e As EventArgs) Handles gboUsluga.EditValueChanged

        If myLoading Then Exit Sub

        Dim myCjen = New classCjenovnik(gboUsluga.EditValue, gHotel_SkladisteID, 1)

        If Not myCjen Is Nothing Then

            ceCijena.EditValue = myCjen.CijenaSa
            cePopustPos.EditValue = 0
            ceCijenaPopust.EditValue = myCjen.CijenaSa

        End If

        myCjen.Dispose()

    End Sub

    ''' <summary>
    ''' Choosing a room copies its SOB_TIPID and SOB_KATEGORIJAID columns from the lookup's row,
    ''' keeping type and category consistent with the room.
    ''' </summary>
    Private Sub gboSoba_EditValueChanged(sender As Object, e As EventArgs) Handles gboSoba.EditValueChanged

        If Not myLoading AndAlso gboSoba.Text <> "" Then

            Dim Red As DataRowView

            Red = gboSoba.Properties.GetRowByKeyValue(gboSoba.EditValue)

            cboTip.EditValue = Red("SOB_TIPID")
            cboKat.EditValue = Red("SOB_KATEGORIJAID")

        End If

    End Sub

    Private Sub lblSoba_Click(sender As Object, e As EventArgs) Handles lblSoba.Click
        gboSoba.EditValue = Nothing
    End Sub

    Private Sub lblDogadjaj_Click(sender As Object, e As EventArgs) Handles lblDogadjaj.Click
        gboDogadjaj.EditValue = Nothing
    End Sub

    Private Sub lblFirma_Click(sender As Object, e As EventArgs) Handles lblFirma.Click
        gboFirma.EditValue = Nothing
    End Sub

    Private Sub lblAgencija_Click(sender As Object, e As EventArgs) Handles lblAgencija.Click
        gboAgencija.EditValue = Nothing
    End Sub


    ''' <summary>
    ''' Calls the CloudHotel service with the auto-login credentials for the current type and
    ''' category. A non-empty message or an exception ends with a warning; otherwise a non-empty
    ''' MyMIA_SifraZaMlijeko selects that service.
    ''' </summary>
    Private Sub GetTipKatUsluga()
        'Ova se funkcija trenutno ne koristi
        Dim MyMIA_SifraZaMlijeko As String = ""
        Dim MyCijena As Decimal = 0

        Dim MSG As String

        If myLoading Then Exit Sub

        If cboTip.Text = "" OrElse cboKat.Text = "" Then Exit Sub

        Dim proxy As New CloudHotel.CloudHotelClient

        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try

            MSG = proxy.FrontDesk_GetTipKatCijena(gFirmaGUID, gHotel_SkladisteID, cboTip.EditValue, cboKat.EditValue, MyMIA_SifraZaMlijeko, MyCijena)

            proxy.Close()

            If MSG <> "" Then
                WarningMessage(MSG)
                Exit Sub
            End If

        Catch ex2 As Net.WebException

            ' Network errors go to GlobalServiceMessage; any other exception is shown as a
            ' warning. Both end the method before the service is changed.
            GlobalServiceMessage("PosjeteSingleWin-PopulateRepositoryOther", ex2.ToString)
            Exit Sub

        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        If MyMIA_SifraZaMlijeko <> "" Then
            gboUsluga.EditValue = MyMIA_SifraZaMlijeko
        End If

    End Sub


    Private Sub ceConfirmation_CheckedChanged(sender As Object, e As EventArgs) Handles ceConfirmation.CheckedChanged
        'Namjerno ubacio provjeru jer kad otvorim formu pali se, i dateEdit polja se popunjavaju od ranije
        If Not myLoading Then
            ' Ticking confirmation copies the reservation dates into the stay dates only while the
            ' stay start date is empty, so existing stay dates are kept.
            If ceConfirmation.Checked Then
                If deOdBor.Text = "" Then
                    deOdBor.EditValue = deOdRez.EditValue
                    deDoBor.EditValue = deDoRez.EditValue
                    teOdBor.EditValue = teOdRez.EditValue
                    teDoBor.EditValue = teDoRez.EditValue
                End If
            End If
        End If
    End Sub


#End Region 'ToolTipovi Za LookUpEdit

#Region " Master/Child "

    Private Sub btnMaster_Click(sender As Object, e As EventArgs) Handles btnMaster.Click

        Dim ans As Boolean

        ' Only status 1 with an event selected may open the group master window, and the record is
        ' saved first so the master works from the stored MyID.
        If cboStatus.EditValue <> 1 Then '1-grp master
            WarningMessage("Ovo nije Master.")
            Exit Sub 'Ovo nije grupni master
        End If

        If cboStatus.EditValue = 1 AndAlso gboDogadjaj.EditValue = Nothing Then
            WarningMessage("Označili ste da je ovo Master ali niste odabrali Grupu.")
            Exit Sub
        End If

        ans = Snimi()

        If ans Then

            'Zatvaram ako je otvorena
            Try
                ' PosjeteMaster is used as one shared form. Closing any open copy first, with
                ' errors ignored, means the values set below are shown in a freshly opened window.
                PosjeteMaster.Close()
            Catch
            End Try

            PosjeteMaster.MyID = MyID
            PosjeteMaster.myGrupaID = gboDogadjaj.EditValue
            PosjeteMaster.mySobaBroj = gboSoba.Text
            PosjeteMaster.Owner = Me
            PosjeteMaster.Show()

        End If

    End Sub


    ''' <summary>
    ''' Same flow as btnMaster without the status and event checks, and with isCopyRez set to 1.
    ''' </summary>
    Private Sub btnCopyRez_Click(sender As Object, e As EventArgs) Handles btnCopyRez.Click

        Dim ans As Boolean

        ans = Snimi()

        If ans Then

            'Zatvaram ako je otvorena
            Try
                PosjeteMaster.Close()
            Catch
            End Try

            PosjeteMaster.MyID = MyID
            PosjeteMaster.myGrupaID = gboDogadjaj.EditValue
            PosjeteMaster.mySobaBroj = gboSoba.Text
            PosjeteMaster.isCopyRez = 1
            PosjeteMaster.Owner = Me
            PosjeteMaster.Show()

        End If

    End Sub


#End Region 'Master/Child

#Region " Browse "

    Private Sub lblGostIme_Click(sender As Object, e As EventArgs) Handles lblGostIme.Click

        ' Opens the previous-visits browser non-modally; a picked row fills the personal fields
        ' through PosjeteCallBack.
        Dim fBrowsePosjete As New PosjeteSingleBrowse
        fBrowsePosjete.Owner = Me
        fBrowsePosjete.PosjeteBrowseCallBack = AddressOf PosjeteCallBack
        fBrowsePosjete.Show()

    End Sub

    ''' <summary>
    ''' Each conversion has its own Try, so a value that does not convert (country as an integer,
    ''' the dates, sex) is skipped while the remaining fields are still filled.
    ''' </summary>
    Private Sub PosjeteCallBack(Ime As String, Napomena As String, Adresa As String, Drzava As String, BrojDok As String, DatumDok As String, Spol As String, DatRodj As String, mjestoRod As String)
        txtOsobaIme.Text = Ime
        txtNapomenaRez.Text = Napomena
        txtAdresa.Text = Adresa
        Try
            cboDrzava.EditValue = CInt(Drzava)
        Catch
        End Try
        txtBrojDokumenta.Text = BrojDok
        Try
            deDatumDokumenta.EditValue = CDate(DatumDok)
        Catch
        End Try
        Try
            cboSpol.EditValue = Spol
        Catch
        End Try
        Try
            deDatRod.EditValue = CDate(DatRodj)
        Catch
        End Try

        txtMjestoRod.Text = mjestoRod

    End Sub

#End Region

End Class
