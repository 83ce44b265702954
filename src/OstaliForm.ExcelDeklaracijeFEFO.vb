' Code behind for part of a WinForms form that works with the focused document in GVZag and its
' item rows in GVSta. An Excel import fills missing price columns from the cached warehouse price
' list and sends the table to the CloudRMServisi2 web service, then reloads the items. A CSV
' export builds one semicolon-separated line per item from article, partner, country and tariff
' data. The rest enables price fields for free entry, opens the FEFO3 popup, and looks up article
' stock on a background thread. That lookup's result comes back through
' PopulateStanjaArtiklaCallBack.
Imports System.ServiceModel
Imports LineWin.CloudRMServisi2
Imports System.Threading
Imports DevExpress.XtraBars

Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Globals"

	Delegate Sub ToDoDelegat() ' () predstavlja parametre funkcije koju zelimo pozvati
#End Region

#Region "Ostale"

	''' <summary>
	''' Column 0 of DT holds the article code and column 1 the quantity. A table that is Nothing,
	''' has no rows or has fewer than three columns is skipped without any message. A non-empty
	''' reply from the service stops the method before the item grid is reloaded.
	''' </summary>
	Private Sub ExcellCallBack_Simple(ByVal DT As DataTable, ByVal Ulaz_ili_Izlaz As String)
		Dim i As Integer = 0
		Dim msg As String = ""
		Dim TraziSifru(1) As Object
		Dim FoundRow As DataRow
		Dim bLoadedMPC As Boolean = False
		SetHourGlass(True)
		If Not DT Is Nothing Then
			If DT.Rows.Count > 0 AndAlso DT.Columns.Count > 2 Then
				Try

					' 1 = sifra, 2 = Kol (ovo je obavezno - ako je drugo ne moze ni krenuti
					If Not DT.Columns.Contains("MPC") Then
						bLoadedMPC = False
						DT.Columns.Add("MPC", GetType(Decimal))
					Else
						bLoadedMPC = True
					End If
					If Not DT.Columns.Contains("POPUST") Then
						DT.Columns.Add("POPUST", GetType(Decimal))
						For i = 0 To DT.Rows.Count - 1
							DT.Rows(i)("POPUST") = 0D
						Next
						' AcceptChanges marks the defaulted rows as unchanged, so the table is
						' sent with no pending edits.
						DT.AcceptChanges()
					End If
					If Not DT.Columns.Contains("CARTARIFA") Then
						DT.Columns.Add("CARTARIFA", GetType(String))
						For i = 0 To DT.Rows.Count - 1
							DT.Rows(i)("CARTARIFA") = ""
						Next
						DT.AcceptChanges()
					End If

					For i = 0 To DT.Rows.Count - 1
						TraziSifru(0) = _Konto
						TraziSifru(1) = DT.Rows(i)(0)
						' The cache is searched on a two-part key, warehouse account then article
						' code. For example, (_Konto, "12345") returns that warehouse's price row
						' for code 12345.
						FoundRow = classCjenovnik.cacheSkladCijene.Rows.Find(TraziSifru)
						If FoundRow Is Nothing Then
							msg = msg & DT.Rows(i)(0) & vbCrLf
						Else
							If Not bLoadedMPC Then
								' Codes that are not found leave MPC as DBNull when the column was
								' added here, and their codes are collected in msg.
								DT.Rows(i)("MPC") = FoundRow("SKC_CIJENASA")
							End If
						End If
					Next
					DT.AcceptChanges()

					' msg holds one missing code per line. The list is shown first, then ShowYesNo
					' sets gYesNo, and NO cancels the import.
					If msg <> "" Then
						MyNotePad(msg)
						ShowYesNo("Ne postoje šifre u Cijenama za ovo skladište.", "Da li ste sigurni da želite nastaviti sa Importom?", "UPOZORENJE", False)
						If gYesNo = ENUM_YES_NO.NO Then SetHourGlass(False) : Exit Sub
					End If

					Cursor.Current = Cursors.WaitCursor

					Dim ds As New DataSet("ExportSimple")
					' A DataTable can belong to only one DataSet, so this throws if DT already has
					' a parent set; the outer Catch then shows the message.
					ds.Tables.Add(DT)
					Dim cReturnMessage As String = ""
					Dim kl As New CloudRMServisi2Client()
					kl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
					kl.ClientCredentials.UserName.Password = gAutoLoginPassword
					kl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

					Try
						' An empty reply means success. A reply starting with "ERR" is shown as a
						' warning, and any other text is shown in the notepad; both end the
						' method.
						cReturnMessage = kl.Kalkulacije_ImportDS_Excel_Simple(gFirmaGUID, GVZag.GetFocusedRowCellValue(colRMZ_ID), ds, _Konto, _vrstaSkladista, gNC, gZ)
						If cReturnMessage <> "" Then
							If cReturnMessage.StartsWith("ERR") Then
								WarningMessage(cReturnMessage)
								SetHourGlass(False)
								Cursor.Current = Cursors.Default
								Exit Sub
							End If
							SetHourGlass(False)
							Cursor.Current = Cursors.Default
							MyNotePad(cReturnMessage)
							Exit Sub
						End If
					Catch ex As Exception
						SetHourGlass(False)
						Cursor.Current = Cursors.Default
						GlobalServiceMessage("ExcellCallBack_Simple", ex.ToString)
						Exit Sub
					Finally
						' Close throws on a faulted channel, so Abort is the fallback that still
						' releases the client.
						Try
							kl.Close()
						Catch
							kl.Abort()
						End Try
					End Try
					' Reached only after an empty reply, so the items show what the service
					' stored.
					PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))

					Cursor.Current = Cursors.Default
				Catch ex As Exception
					SetHourGlass(False)
					Cursor.Current = Cursors.Default
					WarningMessage(ex.Message)
					Exit Sub
				End Try
			End If
		End If
		Cursor.Current = Cursors.Default
	End Sub
	Private Sub ceSlobodanUnos_CheckedChanged(sender As Object, e As EventArgs) Handles ceSlobodanUnos.CheckedChanged
		PostaviSlobodanUnos()
	End Sub
	''' <summary>
	''' When free entry is on, every price and value field is enabled. When it is off, margin, VPV
	''' and tax are locked, and the warehouse type decides whether VPC or the MPC fields stay
	''' editable. ceUlazNV and ceIzlazNV are not touched when it is off and keep their previous
	''' state.
	''' </summary>
	Private Sub PostaviSlobodanUnos()
		If ceSlobodanUnos.Checked Then
			ceUlazNV.Enabled = True
			txtUlazMarza.Enabled = True
			txtUlazVPV.Enabled = True
			txtUlazPorez.Enabled = True
			ceUlazMPV.Enabled = True
			ceIzlazNV.Enabled = True
			txtIzlazMarza.Enabled = True
			txtIzlazVPV.Enabled = True
			txtIzlazPorez.Enabled = True
			ceIzlazMPV.Enabled = True
			ceVPC.Enabled = True
			ceMPC.Enabled = True
		Else
			txtUlazMarza.Enabled = False
			txtUlazVPV.Enabled = False
			txtUlazPorez.Enabled = False
			txtIzlazMarza.Enabled = False
			txtIzlazVPV.Enabled = False
			txtIzlazPorez.Enabled = False
			If _vrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste OrElse _vrstaSkladista = VrsteSkladista.ProizvodnoSkladiste Then
				ceMPC.Enabled = False
				ceUlazMPV.Enabled = False
				ceIzlazMPV.Enabled = False
				ceVPC.Enabled = True
			Else
				ceVPC.Enabled = False
				ceMPC.Enabled = True
				ceUlazMPV.Enabled = True
				ceIzlazMPV.Enabled = True
			End If
		End If
	End Sub
	''' <summary>
	''' Each GVSta row with a non-empty code becomes one line of 33 fields, the last of them empty.
	''' The line is built from the article, its producer and importer partners, country name, tariff
	''' percent and the row's quantities and prices. Nothing is written when no row has a code.
	''' </summary>
	Private Sub btnExportDeklaracijeCSV_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportDeklaracijeCSV.ItemClick
		Dim i As Integer
		Dim cs As String = ""
		Dim cDokument As String
		Dim cULAZ As String
		Dim cIZLAZ As String
		Dim cSIfra As String
		Dim ArtToExport As classArtikal = Nothing
		Dim PartnerNaziv As String
		Dim FoundRowArtikal As DataRow
		Dim cPartnerUlica As String = ""
		Dim cPartnerPTT As String = ""
		Dim cPartnerTel As String = ""
		Dim cPartnerFax As String = ""
		Dim cPartnerEMail As String = ""
		Dim cPartnerGrad As String = ""
		Dim mKalkulacijaVrijediDo As Integer
		Dim partnerUvozno As classPartneri

		If GVZag.FocusedRowHandle >= 0 Then
			cDokument = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_DOK))
			cULAZ = ""
			cIZLAZ = ""
			' Only the year of the document date is exported, and the same value goes on every
			' line.
			mKalkulacijaVrijediDo = Year(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))
			For i = 0 To GVSta.RowCount - 1
				cSIfra = NullToPrazno(GVSta.GetRowCellValue(i, colRMS_SIFRA)).Trim ' koristi se kasnije u kodu
				If cSIfra <> "" Then
					cs = cs & cSIfra & ";"
					ArtToExport = New classArtikal(cSIfra)
					cs = cs & ArtToExport.Naziv & ";"
					cs = cs & ArtToExport.Naziv2.Replace(vbCrLf, " ") & ";"
					cs = cs & ArtToExport.JM & ";"
					cs = cs & ArtToExport.KatBr & ";"
					cs = cs & ArtToExport.Pakovanje & ";"
					' With no producer, the address fields are cleared so the previous row's
					' partner data does not carry into this line.
					If NullToPrazno(ArtToExport.ProizvId) <> "" Then
						Dim partner As New classPartneri(ArtToExport.ProizvId)
						cs = cs & partner.Naziv & ";"
						cPartnerUlica = partner.Ulica
						cPartnerPTT = partner.Zip
						cPartnerTel = partner.Tel
						cPartnerFax = partner.Fax
						cPartnerEMail = partner.Email
						cPartnerGrad = partner.GradIme
						partner.Dispose()
					Else
						cs = cs & ";"
						cPartnerUlica = ""
						cPartnerPTT = ""
						cPartnerTel = ""
						cPartnerFax = ""
						cPartnerEMail = ""
						cPartnerGrad = ""
					End If
					If NullToPrazno(ArtToExport.Uvoznik) <> "" Then
						partnerUvozno = New classPartneri(ArtToExport.Uvoznik)
						cs = cs & partnerUvozno.Naziv & ";"
						partnerUvozno.Dispose()
					Else
						cs = cs & ";"
					End If
					If NullToNula(ArtToExport.ZemljaPorijekla) > 0 Then
						FoundRowArtikal = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(ArtToExport.ZemljaPorijekla)
						If Not FoundRowArtikal Is Nothing Then
							cs = cs & FoundRowArtikal("DR_IME").ToString & ";"
						Else
							cs = cs & ";"
						End If
					Else
						cs = cs & ";"
					End If
					cs = cs & cDokument & ";"
					cULAZ = NullToPrazno(GVSta.GetRowCellValue(i, colRMS_ULAZ))
					cIZLAZ = NullToPrazno(GVSta.GetRowCellValue(i, colRMS_IZLAZ))
					cs = cs & cULAZ & ";"
					cs = cs & cIZLAZ & ";"
					cs = cs & NullToPrazno(GVSta.GetRowCellValue(i, colRMS_VPC)) & ";"
					cs = cs & NullToPrazno(GVSta.GetRowCellValue(i, colRMS_MPC)) & ";"
					cs = cs & ArtToExport.Tarifa & ";"
					' String comparison with "" is true for any non-empty tariff.
					If NullToPrazno(ArtToExport.Tarifa) > "" Then
						FoundRowArtikal = classTarife.cacheTarife.Rows.Find(ArtToExport.Tarifa)
						If Not FoundRowArtikal Is Nothing Then
							cs = cs & FoundRowArtikal("TAR_POSTO").ToString & ";"
						Else
							cs = cs & ";"
						End If
					Else
						cs = cs & ";"
					End If
					cs = cs & ArtToExport.Grupa & ";"
					cs = cs & ArtToExport.GrupaNaziv & ";"
					cs = cs & ArtToExport.MasaNeto & ";"
					cs = cs & ArtToExport.MasaBruto & ";"
					cs = cs & ArtToExport.Zapremina & ";"
					cs = cs & ArtToExport.Marka & ";"
					cs = cs & ArtToExport.Rang & ";"
					cs = cs & ArtToExport.Brend & ";"
					cs = cs & ArtToExport.OrgBroj & ";"
					cs = cs & ArtToExport.CarinskaTarifa & ";"
					cs = cs & ArtToExport.Zamjenski & ";"
					cs = cs & cPartnerUlica & ";"
					cs = cs & cPartnerPTT & ";"
					cs = cs & cPartnerTel & ";"
					cs = cs & cPartnerFax & ";"
					cs = cs & cPartnerEMail & ";"
					cs = cs & cPartnerGrad & ";"
					cs = cs & mKalkulacijaVrijediDo.ToString() & ";"
					' Adds a trailing empty field after the year.
					cs = cs & ";"
					ArtToExport.Dispose()
					cs = cs & vbCrLf
				End If
			Next

			If cs <> "" Then
				' Only the file name part is passed to the dialog, so the desktop path sets the
				' suggested name but not the folder. For example, document "KAL 12" gives
				' "Deklaracije_OstDok_KAL12.csv".
				Dim FileName As String = My.Computer.FileSystem.SpecialDirectories.Desktop
				If FileName.EndsWith("\") Then
					FileName = FileName & "Deklaracije_OstDok_" & cDokument.Replace(" ", "") & ".csv"
				Else
					FileName = FileName & "\Deklaracije_OstDok_" & cDokument.Replace(" ", "") & ".csv"
				End If
				' Encoding.Unicode writes UTF-16 little-endian, and GetBytes adds no byte-order
				' mark.
				Dim content As Byte() = System.Text.Encoding.Unicode.GetBytes(cs)
				Dim saveFileDialog As New SaveFileDialog()
				saveFileDialog.Title = "Save CSV File"
				saveFileDialog.FilterIndex = 0
				saveFileDialog.DefaultExt = "csv"
				saveFileDialog.Filter = "CSV Files (*.csv)|*.csv"
				saveFileDialog.AddExtension = True
				saveFileDialog.OverwritePrompt = True
				saveFileDialog.FileName = System.IO.Path.GetFileName(FileName)

				If (saveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
					System.IO.File.WriteAllBytes(saveFileDialog.FileName, content)
				End If
			End If
		End If
	End Sub

#End Region


#Region "StanjaArtikla"

	''' <summary>
	''' Opens the popup only in FEFO mode 3, for a five-character code whose cached article has a
	''' positive ART_DANITRAJANJA.
	''' </summary>
	Private Sub lblRokTrajanja_Click(sender As Object, e As EventArgs) Handles lblRokTrajanja.Click
		If (GetFirma().PracenjeFEFO = 3) AndAlso txtSifra.Text.Length = 5 Then
			Dim rowArtikal As DataRow
			rowArtikal = classArtikal.cacheArtikli.Rows.Find(txtSifra.Text)
			If Not rowArtikal Is Nothing AndAlso rowArtikal("ART_DANITRAJANJA") > 0 Then
				Sifra_Validating_FEFO3()
			End If
		End If
	End Sub

	''' <summary>
	''' ShowDialog is modal; the chosen code comes back through LocalFefo3CallBack before this
	''' method returns.
	''' </summary>
	Private Sub Sifra_Validating_FEFO3()
		Dim winPopup As New FEFO3PregledArtikla
		winPopup.mySifra = txtSifra.Text
		winPopup.mySklad = _Konto
		winPopup.myKol = ceUlaz.EditValue
		winPopup.myCallBack = New Fefo3SaveDelegat(AddressOf LocalFefo3CallBack)
		winPopup.Owner = Me
		winPopup.ShowDialog()
	End Sub
	''' <summary>
	''' The expiry date is parsed from the returned code string itself, and focus then moves to the
	''' quantity. An empty code clears the field.
	''' </summary>
	Private Sub LocalFefo3CallBack(Sifra As String, BarKod As String, Lot As String, isNew As Boolean)
		If Sifra <> "" Then
			txtSifra.Focus()
			txtSifra.Text = Sifra
			txtSifra.SelectAll()
			deRokTrajanja.EditValue = clsFEFO3.GetDateFromString(txtSifra.Text)
			ceUlaz.Focus()
			ceUlaz.SelectAll()
		Else
			txtSifra.Focus()
			txtSifra.Text = ""
		End If
	End Sub

	''' <summary>
	''' Returns False only in FEFO mode 3 for a five-character code whose article has positive
	''' DaniTrajanja; every other case returns True.
	''' </summary>
	Private Function DaLiTrebaProvjeraKolicineFEFO3(ByVal Sifra As String) As Boolean
		Dim ret As Boolean = True
		If GetFirma().PracenjeFEFO = 3 AndAlso Sifra.Length = 5 Then
			Dim article As classArtikal
			article = New classArtikal(Sifra)
			If article.DaniTrajanja > 0 Then ret = False
			article.Dispose()
		End If
		Return ret
	End Function


#End Region

#Region "Stanje na zalihama"

	''' <summary>
	''' Runs only when online. Vrsta "347" shows dashes instead of querying. The document date is
	''' read from the grid on the UI thread before the worker starts, so the thread only calls the
	''' service wrapper.
	''' </summary>
	Private Sub PopulateStanjaArtiklaNaSkladistu(ByVal ZaSifru As String)
		If gOnlineOffLine = OnlineOffLine.OnLine Then
			If myArtikalStruktura.Vrsta = "347" Then
				lbnKnjigStanje1.Text = "-"
				lbnTekuceStanje1.Text = "-"
			Else
				ProgressStanja.Visible = True
				' DoEvents lets the progress indicator paint before the lookup starts.
				Application.DoEvents()
				Dim rms As New classRMSta(Me, "StanjaPoSkladistima", Name)
				Dim datDok As Object = Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DATDOK)
				Me.stanjeArtiklaThread = New Thread(
					Sub()
						rms.StanjeArtiklaPoSkladistimaAsync(Me._Konto, ZaSifru, datDok, staId)
					End Sub)
				Me.stanjeArtiklaThread.IsBackground = True
				Me.stanjeArtiklaThread.Name = "StanjeArtikla"
				Me.stanjeArtiklaThread.Start()
			End If
		End If
	End Sub
	''' <summary>
	''' Both labels start at zero. On success they take STANJE and RASPOLOZIVO from the row whose
	''' warehouse equals _Konto, or stay at zero if no row matches. A non-empty msg hides the
	''' progress and shows a warning instead.
	''' </summary>
	Friend Sub PopulateStanjaArtiklaCallBack(ByVal xDT As DataTable, ByVal msg As String)
		lbnKnjigStanje1.Text = FormatNumber(0, gK)
		lbnTekuceStanje1.Text = FormatNumber(0, gK)
		If Not String.IsNullOrEmpty(msg) Then
			ProgressStanja.Visible = False
			WarningMessage(msg)
		Else
			For Each dr As DataRow In xDT.Rows
				If dr("RMZ_SKLADISTE") = _Konto Then
					lbnKnjigStanje1.Text = FormatNumber(dr("STANJE"), gK)
					lbnTekuceStanje1.Text = FormatNumber(dr("RASPOLOZIVO"), gK)
				End If
			Next
			ProgressStanja.Visible = False
		End If
	End Sub

#End Region

End Class
