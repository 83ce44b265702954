' Builds a printable payroll slip report from data returned by the SolreRel web service. The
' constructor picks one of two service calls by report name, closes the client, adds derived
' columns (period text, benefit label and employer contributions) to the first table, and
' localizes every caption. It then copies the first four tables into the designer-bound
' PlateDataSet1. At print time, three detail bands are each filtered to the PLS_ID of the slip
' currently being printed, so deductions, additions and bases follow their own slip.
Imports System.Drawing.Printing
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI

Partial Public Class PLPojedninacniReport
	Inherits DevExpress.XtraReports.UI.XtraReport

	''' <summary>
	''' ReportName "Pojedinacni" fetches slips for a payroll given by PLZID, month, year and entity.
	''' "PojedinacniRadnik" fetches one worker's slips across the GodinaMjesecOd to GodinaMjesecDo
	''' range, and the caller passes PLZID as -1 for it.
	''' </summary>
	Public Sub New(ByVal ReportName As String, ByVal PLZID As Int32, ByVal MJESEC As Int16, ByVal GODINA As Int16, ByVal ENTITET As Int16, ByVal Radnik As String, _
								 ByVal GodinaMjesecOd As Int32, ByVal GodinaMjesecDo As Int32, Optional ObrJed As String = "")

		' This call is required by the Windows Form Designer.
		InitializeComponent()

		Dim i As Int32 = 0

		' A "%" wildcard from the caller is sent to the service as an empty unit filter.
		If ObrJed = "%" Then
			ObrJed = ""
		End If


		Dim msg As String = String.Empty

		Dim PlateDataSet As New DataSet("PlateDataSet1")

		Dim solreRel As New SolreRel.SolreRelClient

		solreRel.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		solreRel.ClientCredentials.UserName.Password = gAutoLoginPassword
		solreRel.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
		Try

			If ReportName = "Pojedinacni" Then
				PlateDataSet = solreRel.PojedinacnaKesa_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, _
																												ENTITET, msg, Radnik, ObrJed)
			ElseIf ReportName = "PojedinacniRadnik" Then
				PlateDataSet = solreRel.PojedinacnaKesaRadnik_Izvjestaj(gFirmaGUID, Radnik, GodinaMjesecOd, GodinaMjesecDo, msg)

			End If

			' msg is only inspected after the service call; any non-blank text it holds there
			' aborts the report with a warning before data is shaped.
			If Not String.IsNullOrWhiteSpace(msg) Then
				WarningMessage(msg)
				Return
			End If

		Catch ex As Exception
			GlobalServiceMessage("PLPojedinacniReport", ex.ToString)
			Return
		Finally
			' Runs on both early returns and on success, so the client is always closed, or aborted
			' when faulted, before the tables are used.
			If solreRel.State = CommunicationState.Faulted Then
				solreRel.Abort()
			Else
				solreRel.Close()
			End If
		End Try

		' The loop below writes DOPRINOSIF on every row, so the column is added when the service
		' result lacks it.
		If Not PlateDataSet.Tables(0).Columns.Contains("DOPRINOSIF") Then
			PlateDataSet.Tables(0).Columns.Add("DOPRINOSIF", GetType(Decimal))
			PlateDataSet.Tables(0).AcceptChanges()
		End If

		If PlateDataSet.Tables(0).Rows.Count > 0 Then
			For i = 0 To PlateDataSet.Tables(0).Rows.Count - 1
				' The period text depends on the report kind. A payroll report shows the month
				' name, the year and the part in parentheses, while the worker-range report (PLZID
				' -1) shows the year before the month name so periods read in order.
				If PLZID <> -1 Then
					PlateDataSet.Tables(0).Rows(i)("PERIOD") = LR(CInt(PlateDataSet.Tables(0).Rows(i)("MJESEC")), -1) & " " & PlateDataSet.Tables(0).Rows(i)("GODINA") & " (" & PlateDataSet.Tables(0).Rows(i)("DIO") & ")"
				Else
					PlateDataSet.Tables(0).Rows(i)("PERIOD") = PlateDataSet.Tables(0).Rows(i)("GODINA") & " " & LR(CInt(PlateDataSet.Tables(0).Rows(i)("MJESEC")), -1)
				End If

				' The stored flag is replaced by display text: "0" gets one resource string and
				' any other value gets the other.
				If PlateDataSet.Tables(0).Rows(i)("BENEFICIRANI") = "0" Then
					PlateDataSet.Tables(0).Rows(i)("BENEFICIRANI") = LR(165, -1)
				Else
					PlateDataSet.Tables(0).Rows(i)("BENEFICIRANI") = LR(164, -1)
				End If

				' Employer contributions are derived as the gap between the two gross amounts,
				' e.g. BRUTOII 1200 minus BRUTO 1000 gives 200.
				PlateDataSet.Tables(0).Rows(i)("DOPRINOSIF") = PlateDataSet.Tables(0).Rows(i)("BRUTOII") - PlateDataSet.Tables(0).Rows(i)("BRUTO")

			Next
		End If

		Me.txtMojaFirma.Text = GetFirma.FirmaIme
		Me.txtTitle.Text = LR(402, -1)

		Me.lblIme.Text = LR(359, -1) & ":"
		Me.lblRadnoMjesto.Text = LR(296, -1) & ":"
		Me.lblOpcina.Text = LR(700, -1) & ":"
		Me.lblObrJed.Text = LR(932, -1) & ":"
		Me.lblKoef.Text = LR(306, -1) & ":"
		Me.lblDodKoef.Text = LR(1906, -1) & " " & LR(306, -1) & ":"
		Me.lblMjestoIsplate.Text = LR(304, -1) & ":"

		Me.lblBrojRacuna.Text = LR(223, -1) & ":"
		Me.lblTekuciRacun.Text = LR(305, -1) & ":"
		Me.lblMinuliGodine.Text = LR(307, -1) & ":"
		Me.lblBeneficirani.Text = LR(33, -1) & ":"
		Me.lblBeneficiraniSifra.Text = LR(399, -1) & ":"
		Me.lblBeneficiraniKoef.Text = LR(398, -1) & ":"
		Me.lblDatumIsplate.Text = LR(2035, -1) & ":"

		Me.lblNazivOsnovice.Text = LR(816, -1).ToUpper
		Me.lblSati.Text = LR(825, -1).ToUpper
		Me.lblStopa.Text = LR(828, -1).ToUpper
		Me.lblIznos.Text = LR(778, -1).ToUpper
		Me.lblIznosNeto.Text = LR(824, -1).ToUpper & " *"
		Me.lblUkupnoOsnovice.Text = LR(557, -1).ToUpper

		Me.lblDodaciNaziv.Text = LR(23, -1).ToUpper
		Me.lblIznosDodaci.Text = LR(709, -1).ToUpper
		Me.lblUkupnoDodaci.Text = LR(557, -1).ToUpper

		Me.lblObustaveNaziv.Text = LR(835, -1).ToUpper
		Me.lblObustaveIznos.Text = LR(709, -1).ToUpper
		Me.lblUkupnoObustave.Text = LR(557, -1).ToUpper

		Me.lblOstatakDuga.Text = LR(1884, -1).ToUpper

		Me.lblPIOR.Text = LR(775, -1) & ":"
		Me.lblZDRR.Text = LR(776, -1) & ":"
		Me.lblNEZR.Text = LR(777, -1) & ":"
		Me.lblDJER.Text = LR(34, -1) & ":"
		Me.lblDodatniPIO.Text = LR(1906, -1) & " " & LR(820, -1) & ":"
		Me.lblBruto.Text = LR(778, -1) & ":"
		Me.lblBrutoII.Text = LR(778, -1) & " II:"
		Me.lblDoprinosiR.Text = LR(845, -1) & ":"
		Me.lblDoprinosiF.Text = LR(844, -1) & ":"

		Me.lblNetoSaPorezom.Text = LR(403, -1) & ":"
		Me.lblLicniKoef.Text = LR(2603, -1) & ":"
		Me.lblPorezIznos.Text = LR(823, -1) & ":"
		Me.lblLicniOdbitakIznos.Text = LR(2441, -1) & ":"
		Me.lblNeto.Text = LR(404, -1) & ":"

		Me.lblDodaci.Text = LR(23, -1) & ":"
		Me.lblObuastave.Text = LR(835, -1) & ":"
		Me.lblCash.Text = LR(784, -1) & ":"

		Me.txtZaposleni.Text = LR(256, -1) & ":"
		Me.txtOvlasteniLice.Text = LR(2238, -1) & ":"

		FixedResursi()

		Try

			' Tables are copied because a DataTable can belong to only one DataSet. Clearing first
			' keeps the bound tables in the same order as the service's tables.
			PlateDataSet1.Tables.Clear()

			PlateDataSet1.Tables.Add(PlateDataSet.Tables(0).Copy)
			PlateDataSet1.Tables.Add(PlateDataSet.Tables(1).Copy)
			PlateDataSet1.Tables.Add(PlateDataSet.Tables(2).Copy)
			PlateDataSet1.Tables.Add(PlateDataSet.Tables(3).Copy)

		Catch ex As Exception

			' A failure while copying is not rethrown; its text ends up in the report title
			' instead.
			msg = ex.ToString

		End Try

		If msg <> "" Then
			Me.txtTitle.Text = msg
		End If

	End Sub

	Private Sub FixedResursi()

		Me.txtMojaFirma.Text = GetFirma.FirmaIme

		Me.txtCopyRight.Text = My.Application.Info.Copyright

		' The print timestamp is appended only when the company setting asks for dates on
		' documents.
		If GetFirma.DatumNaDokumentima Then
			Me.txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". " & Now
		Else
			Me.txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser.Prezime, 1) & ". "
		End If

	End Sub

	Private Sub DetailOsnovice_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailOsnovice.BeforePrint
		' The filter is rebuilt before each print of the band, so additions never carry over the
		' previous slip's filter. An empty id switches to the fixed value '-1' instead of leaving
		' the filter unset.
		If NullToPrazno(txtPLS_ID.Text) <> "" Then
			DetailOsnovice.FilterString = "[PLS_ID]='" & Me.txtPLS_ID.Text & "' "
		Else
			DetailOsnovice.FilterString = "[PLS_ID]='-1'"
		End If
	End Sub

	Private Sub DetailDodaci_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailDodaci.BeforePrint
		' Same per-slip filtering as the base-amount band, applied to the additions band.
		If NullToPrazno(txtPLS_ID.Text) <> "" Then
			DetailDodaci.FilterString = "[PLS_ID]='" & Me.txtPLS_ID.Text & "' "
		Else
			DetailDodaci.FilterString = "[PLS_ID]='-1'"
		End If
	End Sub

	Private Sub DetailObustave_BeforePrint(sender As Object, e As PrintEventArgs) Handles DetailObustave.BeforePrint
		' Same per-slip filtering, applied to the deductions band.
		If NullToPrazno(txtPLS_ID.Text) <> "" Then
			DetailObustave.FilterString = "[PLS_ID]='" & Me.txtPLS_ID.Text & "' "
		Else
			DetailObustave.FilterString = "[PLS_ID]='-1'"
		End If
	End Sub

End Class
