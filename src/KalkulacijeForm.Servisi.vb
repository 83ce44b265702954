' Runs the service actions of the calculation form. A numeric mode picks one of several actions:
' serial-number entry forms, declaration exports, merging calculations, generating names or scrap,
' copying a document, and the tender and order links. Most actions take their keys from the
' focused header row of GVZag, and some also from the focused item row of GVSta, so a real header
' row must be focused first. Server work goes through classServisiRM or a WCF client, which return
' a text reply; an empty reply means success and leads to a grid refresh, while any other text
' ends the action.
Imports System.ServiceModel
Imports System.Text

Imports DevExpress.Data
Imports DevExpress.XtraGrid

Imports LineWin.LWERP
Imports LineWin.LWERP.LWERPDataSetTableAdapters

Partial Public Class KalkulacijeForm
	Inherits DevExpress.XtraEditors.XtraForm

#Region "Servisi"
	''' <summary>
	''' iNacin selects the action and mixes literal codes with modConstants.Servisi constants; a
	''' value that matches no case does nothing.
	''' </summary>
	Private Sub Servisi(ByVal iNacin As Int16)
		Dim Odgovor As String = String.Empty

		Select Case iNacin
			Case 0
				' otvara formu za evidentiranje serijskih brojeva u odnosu na pojedini zapis na stavkama
				If gOnlineOffLine = OnlineOffLine.OnLine Then
					modPomocneFunkcije.SetHourGlass(True)
					' This is the header-level entry with type 1 and no partner. myStaID = -1 here
					' and in the other header-level cases, while item-level cases pass the focused
					' GVSta row ID. When offline, this case and the next three do nothing and show
					' no message.
					Dim myFormSerDoDatum As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 1, .myStaID = -1,
					  .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID), .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK),
					  .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), .myVD = vrstaDokumenta
					  }
					myFormSerDoDatum.Show()
				End If
				Exit Sub
			Case modConstants.Servisi.KopiranjeDok
				KreirajKopijuDokumenta()
				Exit Sub
			Case modConstants.Servisi.SerialeDok
				' otvara formu za evidentiranje serijskih brojeva u odnosu na pojedini zapis na stavkama
				If gOnlineOffLine = OnlineOffLine.OnLine Then
					modPomocneFunkcije.SetHourGlass(True)
					' Type 0 for the whole header; unlike case 0 it also passes the partner.
					Dim myFormSerDoDatum As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 0, .myStaID = -1,
					  .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID), .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK),
					  .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), .myKupacDobavljac = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), .myVD = vrstaDokumenta
					  }
					myFormSerDoDatum.Show()
				End If
				Exit Sub
			Case modConstants.Servisi.Serijski
				' otvara formu za evidentiranje serijskih brojeva u odnosu na pojedini zapis na stavkama
				If gOnlineOffLine = OnlineOffLine.OnLine Then
					modPomocneFunkcije.SetHourGlass(True)
					' Same as SerialeDok, but tied to the focused item row through its RMS ID.
					Dim myFormSerDoDatum As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 0, .myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID),
					  .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID), .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK),
					  .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), .myKupacDobavljac = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), .myVD = vrstaDokumenta
					  }
					myFormSerDoDatum.Show()
				End If
				Exit Sub
			Case 7
				' otvara formu za evidentiranje serijskih brojeva od/do  u odnosu na pojedini zapis na stavkama
				If gOnlineOffLine = OnlineOffLine.OnLine Then
					modPomocneFunkcije.SetHourGlass(True)
					' Type 1 (from/to ranges) for the focused item; no partner is passed.
					Dim myFormSerOdDo As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 1, .myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID),
					  .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID), .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK),
					  .myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), .myVD = vrstaDokumenta
					  }
					myFormSerOdDo.Show()
				End If
				Exit Sub
			Case 8
				'EXPORT nove dekoklaracije eCarina !!!
				classServisiRM.Servis_ExportDeklaracija(GVZag.GetFocusedRowCellValue(colRMZ_ID), False, vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_TKM))
				Exit Sub
			Case 9
				'EXPORT nove dekoklaracije ZA KONTROLOR PODATAKA !!!
				classServisiRM.Servis_ExportDeklaracija(GVZag.GetFocusedRowCellValue(colRMZ_ID), True, vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_TKM))
				Exit Sub
			Case modConstants.Servisi.SpajanjeKalkulacija
				'SPAJANJE KALKULACIJA
				modPomocneFunkcije.ShowYesNo(LR(2842, -1) & "...", LR(2154, -1), "lorneTra EDI", False)
				If gYesNo = ENUM_YES_NO.NO Then Exit Sub

				' Merges within the current warehouse _Konto and document type; a non-empty reply
				' leaves the grid unrefreshed.
				Odgovor = classServisiRM.Kalkulacije_SpajanjeKalkulacija(_Konto, vrstaDokumenta)
				If Not String.IsNullOrEmpty(Odgovor) Then : Exit Sub : End If

				Me.PopulateGridZaglavlja()

				Exit Sub
			Case modConstants.Servisi.GenerisanjeNaimenovanja
				'GENERIRANJE Naimenovanja Kalkulacija na temelju zaglavlja prometa

				If gOnlineOffLine <> OnlineOffLine.OnLine Then
					Exit Sub
				Else
					' Exits when no row is focused or the auto-filter row is focused, since
					' neither has a header ID.
					If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then : Exit Sub : End If
				End If

				Dim primalac As String = modPomocneFunkcije.NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PRIMALAC))

				Odgovor = classServisiRM.Kalkulacije_GenerisanjeNaimenovanje(GVZag.GetFocusedRowCellValue(colRMZ_ID), primalac, GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))

				If Not String.IsNullOrEmpty(Odgovor) Then
					' A reply starting with "classServisiRM_" ends silently, while any other text
					' is shown as a warning; only an empty reply reaches the item reload.
					If Odgovor.StartsWith("classServisiRM_") Then
						Exit Sub
					Else
						modPomocneFunkcije.WarningMessage(Odgovor)
						Exit Sub
					End If
				End If

				' Only the items of the same header are reloaded; the header grid stays as it is.
				Me.PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))

				modPomocneFunkcije.OKMessage("Gotovo!")
				Exit Sub
			Case 12
				' otvara formu za evidentiranje serijskih brojeva U REALNOM VREMENU
				If gOnlineOffLine = OnlineOffLine.OnLine Then
					modPomocneFunkcije.SetHourGlass(True)
					' Type 3 (real time) for the focused item; case 14 is the same with myStaID =
					' -1 for the whole header. Unlike cases 0 to 7, offline use shows a message
					' here.
					Dim myFormSerRealTime As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 3, .myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID),
						.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID), .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK),
						.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), .myVD = vrstaDokumenta
					  }
					myFormSerRealTime.Show()
				Else
					modPomocneFunkcije.OpcijaNijeDostupnaUOffLine()
				End If
				Exit Sub
			Case modConstants.Servisi.GenerisanjeSkarta
				'GENERIRANJE ŠKARTA
				If gOnlineOffLine <> OnlineOffLine.OnLine Then
					modPomocneFunkcije.OpcijaNijeDostupnaUOffLine()
					Exit Sub
				End If
				If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then : Exit Sub : End If
				If GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_STATUS) = -40 Then
					modPomocneFunkcije.WarningMessage("Za ovu kalkulaciju već je ranije generiran dokument škarta.")
					Exit Sub
				End If

				Odgovor = classServisiRM.Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente(GVZag.GetFocusedRowCellValue(colRMZ_ID), _Konto, VrstaSkladista)

				If Not String.IsNullOrEmpty(Odgovor) Then
					If Odgovor.StartsWith("classServisiRM_") Then
						Exit Sub
					Else
						modPomocneFunkcije.WarningMessage(Odgovor)
						Exit Sub
					End If
				End If

				' This writes the status into the grid row only, which is what the -40 check above
				' reads.
				GVZag.SetFocusedRowCellValue(colRMZ_ISPORUKA_STATUS, -40)
				modPomocneFunkcije.OKMessage("Kreiran je novi Ostali Dokument na ovom skladištu!")

				Exit Sub
			Case 14
				' otvara formu za evidentiranje serijskih brojeva za cijelu ZAGLAVLJE U REALNOM VREMENU
				If gOnlineOffLine = OnlineOffLine.OnLine Then
					modPomocneFunkcije.SetHourGlass(True)
					Dim myFormSerRealTime As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 3, .myStaID = -1,
						.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID), .myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), .myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK),
						.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), .myVD = vrstaDokumenta
					  }
					myFormSerRealTime.Show()
				Else
					modPomocneFunkcije.OpcijaNijeDostupnaUOffLine()
				End If
				Exit Sub
			Case 101
				'EXPORT MINI dekoklaracije eCarina u CSV format (nije MSIL dokument) !!!
				classServisiRM.Servis_ExportDeklaracijaCSV(GVZag.GetFocusedRowCellValue(colRMZ_ID), False, vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_TKM), False)
				Exit Sub
			Case 102
				'EXPORT MINI dekoklaracije za knotroliranje podataka eCarina u CSV format (nije MSIL dokument) !!!
				classServisiRM.Servis_ExportDeklaracijaCSV(GVZag.GetFocusedRowCellValue(colRMZ_ID), True, vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_TKM), False)
				Exit Sub
			Case 103
				'EXPORT MINI dekoklaracije (u format novog MSIL centra) za instalaciju centra (nije za eCarinu) !!!
				classServisiRM.Servis_ExportDeklaracijaCSV(GVZag.GetFocusedRowCellValue(colRMZ_ID), False, vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_TKM), True)
				Exit Sub
		End Select
	End Sub
	''' <summary>
	''' Copies the focused header into a new document dated today with a fresh number for the
	''' current year, saves it, copies its items from the old header, and then focuses the new row.
	''' </summary>
	Private Sub KreirajKopijuDokumenta()
		' Negative handles cover no row, the filter row and group rows.
		If GVZag.FocusedRowHandle < 0 Then : Exit Sub : End If

		Dim staleZag As Int32
		Dim Odgovor As String = String.Empty
		Dim NovaDecimal As Decimal = 0

		LoadZaglavlje()
		' Keeps the gap between document date and DPO. Example: a document dated 10.03 with DPO
		' 25.03 gives diff 15, so a copy made on 02.04 gets DPO 17.04.
		Dim diff As Long = DateDiff(DateInterval.Day, deDatum.EditValue, deDPO.EditValue)

		'kopira se zaglavlje
		Dim kFiksniDobavljac = clZag.P13_RMZ_PARTNER
		deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
		txtBroj.Text = clZag.DajMiNoviBrojDokumenta(_Konto, Year(Now), vrstaDokumenta)
		deDPO.EditValue = DateAdd(DateInterval.Day, diff, deDatum.EditValue)
		'nova zaglavlja neka uvijek budu bez FAZE
		clZag.P26_RMZ_BF = String.Empty
		' The copy starts with no parent header.
		clZag.P11_RMZ_OTAC_ID = 0
		NovaDecimal = 1
		isNew = True
		With clZag
			.P02_RMZ_SKLADISTE = _Konto
			' The old ID must be taken before zagid is replaced below, because the item copy reads
			' items from staleZag.
			staleZag = zagid
			.P17_RMZ_DPO = FMDT(deDPO.EditValue, DateFormat.ShortDate)
			.P04_RMZ_DATDOK = FMDT(Now, DateFormat.ShortDate)
			.P03_RMZ_DOK = txtBroj.Text
			.P09_RMZ_VD = vrstaDokumenta
			.F13_PARTNERNAZIV = lbnDobavljac.Text
			.F08_OBRJEDNAZIV = lbnObrJed.Text
			.F14_KONTOPARNAZIV = lbnKontoPar.Text
			.P05_RMZ_VN = String.Empty
			.P06_RMZ_NALOG = String.Empty
			.P07_RMZ_DATNALOG = Nothing
			.P08_RMZ_OBRJED = txtObrJed.Text
			.P13_RMZ_PARTNER = txtDobavljac.Text
			.P14_RMZ_KONTOPAR = txtKontoPar.Text
			.P41_RMZ_USERID = New Guid(GetUser().UserID)
			.P37_RMZ_KNJIZENO = False
			.P40_RMZ_VALUTA = LookUpValuta.EditValue
			' A temporary ID from NewInt is handed over as oldID; SnimiZagSync returns the stored
			' ID, which replaces it in zagid and in clZag.
			zagid = modPomocneFunkcije.NewInt()
			Dim asncZag As New classRMSnimiZagAsync(True, clZag, String.Empty, String.Empty)
			asncZag.oldID = zagid
			asncZag.iTip = 2
			asncZag.pomocniDT = GVZavTroskovi.DataSource
			zagid = asncZag.SnimiZagSync(Odgovor)
			clZag.P01_RMZ_ID = zagid
			' If saving the header fails, the items are not copied.
			If Not String.IsNullOrWhiteSpace(Odgovor) Then : WarningMessage(Odgovor) : Exit Sub : End If
		End With

		Dim snimiSta As New classRMSnimiStaAsync
		' NovaDecimal = 1 is passed with the source and target header IDs.
		Odgovor = snimiSta.SnimiStaPrekoCopy(staleZag, zagid, NovaDecimal)

		If Not String.IsNullOrWhiteSpace(Odgovor) Then : WarningMessage(Odgovor) : Exit Sub : End If
		' Contract items are added only when a tender is chosen and its value is not 0.
		If GLETenderi.EditValue IsNot Nothing AndAlso GLETenderi.EditValue <> 0 Then
			NapuniUgovorneStavke(GLETenderi.EditValue)
		End If
		' The new header is added to the local table rather than reloading the grid, then found by
		' ID so it can be focused and its items loaded.
		dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
		GCZag.RefreshDataSource()
		myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)
		GVZag.ClearSelection()
		GVZag.FocusedRowHandle = myFazRowIndex
		PopulateGridStavke(zagid)
	End Sub
	Private Sub RasporedNarucenihKolicinaPrijenosnice()
		If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then : Exit Sub : End If

		Dim Odgovor As String = String.Empty
		' The WCF client receives the auto-login credentials and an endpoint resolved by service
		' name before the call.
		Dim cloudMaster As New CloudRMServisi4.CloudRMServisi4Client()
		Dim closeOK As Boolean = False

		'prebacivanje svojstava Access-a
		cloudMaster.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		cloudMaster.ClientCredentials.UserName.Password = gAutoLoginPassword
		cloudMaster.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
		Try
			Odgovor = cloudMaster.Kalkulacija_RasporedNarucenihKolicina(gFirmaGUID, GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), _Konto, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_OBRJED), VrstaSkladista)
			cloudMaster.Close()
			' closeOK is set only after Close succeeds; otherwise the Finally block aborts the
			' channel, which covers a failed call and a failed Close.
			closeOK = True

			' A non-empty reply is failure text and is opened in a notepad window for the user.
			If Not String.IsNullOrEmpty(Odgovor) Then
				'-- javi da nije uspjelo
				modPomocneFunkcije.MyNotePad(Odgovor)
			Else
				MsgBox("GOTOVO!")
			End If
		Catch ex As Exception
			Odgovor = ex.ToString
			' Exceptions are only logged through GlobalServiceMessage; the user gets no notepad
			' window.
			GlobalServiceMessage(Me.GetType.Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString)
		Finally
			If Not closeOK Then
				cloudMaster.Abort()
			End If
		End Try
	End Sub
	''' <summary>
	''' Opens the distribution form with the focused header's data and the cash-register PLUs of the
	''' loaded items.
	''' </summary>
	Private Sub RasporedNenarucenihKolicinaPrijenosnice()
		If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then : Exit Sub : End If

		Dim novaForm As New KalkulacijaRasporedPRI
		Dim mySTAStrpci As classArtikal
		With novaForm
			.MdiParent = Me.MdiParent
			.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
			.myVSPolazno = VrstaSkladista
			.myPolaznoSklad = _Konto
			.myDOK = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
			.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
			.myDobavljac = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)
			.myDobavljacNaziv = GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)
			.myObrJed = GVZag.GetFocusedRowCellValue(colRMZ_OBRJED)

			Dim sPLU As New StringBuilder
			' Builds a comma-separated PLU list from dtSta. Example: items with PLUs 101, 205 and
			' 33 give "101,205,33"; no items give an empty string. Each classArtikal is disposed
			' once its PLU is read.
			For i = 0 To dtSta.Rows.Count - 1

				mySTAStrpci = New classArtikal(dtSta.Rows(i).Item("RMS_SIFRA"))

				If sPLU.Length = 0 Then
					sPLU.Append(mySTAStrpci.PLU_Kase)
				Else
					sPLU.Append("," & mySTAStrpci.PLU_Kase)
				End If
				mySTAStrpci.Dispose()

			Next

			.mynizPLU = sPLU.ToString

			.Show()
		End With
	End Sub
	Private Sub PravljenjeVezeSaNarudzbom()
		If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then : Exit Sub : End If

		Dim localKonto As Short = 0
		' When the form has no fixed warehouse (_Konto = 0), the focused header's warehouse is
		' used; if that is also 0, nothing happens.
		If _Konto = 0 Then
			localKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
		Else
			localKonto = _Konto
		End If

		If localKonto = 0 Then : Exit Sub : End If

		' PostaviPravo sets trenutnoPravo for that warehouse; rights below Dodavanje get a warning
		' and stop.
		PostaviPravo(localKonto)
		If trenutnoPravo < PravaKorisnika.Dodavanje Then
			WarningMessage(LR(2179, -1))
			Exit Sub
		End If
		Dim myP_PLU As Int32 = -1
		' Rows.Find looks up the partner by the cached table's primary key; an unknown partner
		' leaves the PLU at -1.
		Dim dRek As DataRow = classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
		If dRek IsNot Nothing Then
			myP_PLU = dRek.Item("P_PLUKASE")
		End If

		' The Using block disposes the modal dialog once it closes.
		Using Forma As New KalkulacijeServisiForm

			Forma.myVrstaDokumenta = vrstaDokumenta
			Forma.myVrstaSkladista = VrstaSkladista
			Forma.mySkladiste = localKonto
			Forma.myPartnerPLU = myP_PLU
			Forma.myUZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
			Forma.myPosiljalac = "Kalkulacija2"

			Forma.ShowDialog(Me)
		End Using
	End Sub
	Private Sub SpojiDvijeKalkulacije()
		'***********************************************************************************************************************************************
		'Proširuje postojeću kalkulaciju sa stavkama proizašlim iz kalkulacije koju specificiramo preko njezinog broja
		'***********************************************************************************************************************************************
		Dim Odgovor As String = String.Empty
		Dim br As Int32 = GVZag.FocusedRowHandle

		If gOnlineOffLine <> OnlineOffLine.OnLine Then
			Exit Sub
		Else
			If br < 0 Then : Exit Sub : End If
		End If

		Dim id As Int32 = GVZag.GetFocusedRowCellValue(colRMZ_ID)
		Dim BrKalk As String = ""
		' Cancelling or leaving the InputBox empty returns "", which ends the method.
		BrKalk = InputBox("Upišite broj Kalkulacije koju želite spojiti u tekući:", "BROJ KALKULACIJE")
		If BrKalk = "" Then : Exit Sub : End If
		Dim idKupac As Int32 = 0
		' Only rows the grid currently shows are searched, and the first row whose document number
		' matches wins; a calculation hidden by a filter is not found.
		For i = 0 To GVZag.RowCount - 1
			If GVZag.GetRowCellValue(i, colRMZ_DOK) = BrKalk Then

				idKupac = GVZag.GetRowCellValue(i, colRMZ_ID)
				Exit For
			End If
		Next

		' Stops when no match was found or the user entered the current calculation's own number.
		If idKupac <= 0 OrElse id = idKupac Then : Exit Sub : End If

		' The first argument is the focused calculation that is extended; the second is the one
		' found by number.
		Odgovor = classServisiRM.Kalkulacije_SpajanjeDvijeKalkulacije(id, idKupac)
		If Not String.IsNullOrEmpty(Odgovor) Then : Exit Sub : End If

		Me.PopulateGridZaglavlja()

	End Sub
#End Region
End Class
