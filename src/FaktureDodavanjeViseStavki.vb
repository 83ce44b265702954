' Shows a warehouse's articles in a grid where the user picks rows or types quantities, then sends
' every row with a non-zero quantity to a web service that adds them as items under the header
' myZagID. Load fills captions and binds the grid while myLoading makes selection events do
' nothing. Selecting a row sets its quantity to 1 if it was zero, and deselecting sets it to 0.
' Nastavi builds a DataSet of code, quantity, price and discount per row and calls either the
' customer-order import or the invoice import. On success it runs the callback and closes. The
' Friend fields are read in Load and Nastavi, so they must be set before the form is shown.
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid

Public Class FaktureDodavanjeViseStavki
	Friend myZagID As Integer = 0
	Friend myCallBack As RefreshDelegat = Nothing
	Friend mySklad As Integer = 0
	Friend myVS As Integer = 0
	Friend myPosiljalac As String
	''' <summary>
	''' Passed unchanged to the discount calculation as the partner whenever the caller does not
	''' replace it.
	''' </summary>
	Friend myPartner As String = "X-X-X-X"
	Friend myTipPartnera As String = ""

	''' <summary>
	''' Overwritten for each sent row in Nastavi; its producer, brand, group, rank and NC/VPC/MPC
	''' prices feed the discount calculation.
	''' </summary>
	Private myArtikalStruktura As modConstants.ArtikalStruktura

	Private DT As DataTable
	''' <summary>
	''' Stays True until PopulateGrid finishes, so selection events raised while the grid binds do
	''' not overwrite quantities.
	''' </summary>
	Private myLoading As Boolean = True

	Private Sub FaktureDodavanjeViseStavki_Load(sender As Object, e As EventArgs) Handles Me.Load
		myLoading = True
		Resursi()
		PopulateGrid()
		myLoading = False
	End Sub

	Private Sub Resursi()
		Text = modPomocneFunkcije.LR(3304, -1)
		btnIzlaz.Text = modPomocneFunkcije.LR(56, 0)
		btnNastavi.Text = modPomocneFunkcije.LR(580, 0)

		colART_SIFRA.Caption = modPomocneFunkcije.LR(181, -1)
		colART_NAZIV.Caption = modPomocneFunkcije.LR(336, -1)
		colART_JM.Caption = modPomocneFunkcije.LR(1073, -1)
		colSKC_CIJENABEZ.Caption = modPomocneFunkcije.LR(1215, -1)
		colSKC_CIJENASA.Caption = modPomocneFunkcije.LR(1216, -1)
		colKOLICINA.Caption = modPomocneFunkcije.LR(929, -1).ToUpper
		colGrupa.Caption = modPomocneFunkcije.LR(341, -1)
		colART_MARKA.Caption = modPomocneFunkcije.LR(436, -1)
		colART_RANG.Caption = modPomocneFunkcije.LR(437, -1)
		colART_ZAMJENSKI.Caption = modPomocneFunkcije.LR(2636, -1)
	End Sub

	Private Sub PopulateGrid()
		DT = New DataTable
		' The grid's KOLICINA column is edited here and read back through the grid's DataView in
		' Nastavi.
		DT = classCjenovnik.PopulateArtikalaViseStavki_LINQ(mySklad)
		GC.DataSource = DT
	End Sub

	Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
		Close()
	End Sub

	Private Sub btnNastavi_Click(sender As Object, e As EventArgs) Handles btnNastavi.Click
		Nastavi()
	End Sub

	Private Sub Nastavi()
		Dim x As Integer
		Dim myKol As Decimal = 0
		Dim myPopust As classPolitike.classPopust

		' This local DT hides the form's DT field and holds only the rows to send.
		Dim DT As New DataTable("DTT")
		Dim DS As New DataSet("DSS")
		Dim DR As DataRow
		Dim mySifra As String = ""
		DT.Columns.Add("SIFRA", GetType(String))
		DT.Columns.Add("KOL", GetType(String))
		DT.Columns.Add("CIJENA", GetType(String))
		DT.Columns.Add("POPUSTPOS", GetType(String))
		DT.Columns.Add("Popust", GetType(String))
		DT.Columns.Add("Opis", GetType(String))

		' Rows with zero quantity are skipped, so quantities 2, 0 and 1.5 give two sent rows.
		For x = 0 To DirectCast(GV.DataSource, DataView).Count - 1
			myKol = DirectCast(GV.DataSource, DataView)(x)("KOLICINA")
			mySifra = DirectCast(GV.DataSource, DataView)(x)("ART_SIFRA")
			If myKol <> 0 Then
				DR = DT.NewRow
				DR("SIFRA") = mySifra
				DR("KOL") = myKol
                ' A retail warehouse sends SKC_CIJENASA as the price; every other warehouse kind
                ' sends SKC_CIJENABEZ.
                If myVS = VrsteSkladista.MaloprodajnoSkladiste Then
                    DR("CIJENA") = DirectCast(GV.DataSource, DataView)(x)("SKC_CIJENASA")
                Else
                    DR("CIJENA") = DirectCast(GV.DataSource, DataView)(x)("SKC_CIJENABEZ")
                End If
                DR("Opis") = ""
                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(mySifra, mySklad, False)
                ' The discount is computed per article from the partner, partner type, current
                ' time, article attributes and warehouse. PopustUkupno is rounded to 2 decimals,
                ' and a Nothing result becomes 0.
                myPopust = New classPolitike.classPopust(myPartner, mySifra, Now, myTipPartnera, myArtikalStruktura.Proizvodjac, myArtikalStruktura.Marka, myArtikalStruktura.GrupaID.ToString, myArtikalStruktura.Rang, 0, myVS, mySklad, myArtikalStruktura.NC, myArtikalStruktura.VPC, myArtikalStruktura.MPC)
                If myPopust IsNot Nothing Then
                    DR("POPUSTPOS") = modPomocneFunkcije.FMDec(myPopust.PopustUkupno, 2)
                Else
                    DR("POPUSTPOS") = 0D
                End If
                ' Popust always carries the same value as POPUSTPOS.
                DR("Popust") = DR("POPUSTPOS")
                DT.Rows.Add(DR)
            End If
		Next
		DS.Tables.Add(DT)
		Dim myResult As String
		' Only the exact text "NarudzbeKupaca" selects the customer-order import; any other value,
		' Nothing included, goes to the invoice import.
		If myPosiljalac = "NarudzbeKupaca" Then
			myResult = ""
			Dim mywserv As New CloudRMServisi2.CloudRMServisi2Client
			mywserv.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
			mywserv.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
			mywserv.Endpoint.Address = New ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi2"))
			Try
				myResult = mywserv.NarudzbeKupaca_ImportDS_Excel_Simple(modConstants.gFirmaGUID, myZagID, DS, mySklad, myVS, modConstants.gNC, modConstants.gZ)

				' An empty result means success and falls through to the callback and Close. Text
				' starting with "ERR" is shown as a warning, and any other text opens in a
				' notepad; in both cases the form stays open and no callback runs.
				If myResult <> "" Then
					If myResult.StartsWith("ERR") Then
						modPomocneFunkcije.WarningMessage(myResult)
						modPomocneFunkcije.SetHourGlass(False)
						Return
					Else
						modPomocneFunkcije.SetHourGlass(False)
						modPomocneFunkcije.MyNotePad(myResult)
						Return
					End If
				Else
					'nista - esencijala
				End If
			Catch ex As Exception
				' On an exception the form stays open with its quantities, so the user can retry.
				modPomocneFunkcije.SetHourGlass(False)
				modPomocneFunkcije.GlobalServiceMessage("NarKupDodavanjeViseStavki_Simple", ex.ToString)
				Return
			Finally
				' A faulted WCF client must be aborted, because Close on a faulted channel throws.
				If mywserv.State = ServiceModel.CommunicationState.Faulted Then mywserv.Abort() Else mywserv.Close()
			End Try

		Else
			myResult = ""
			Dim mywserv As New CloudRMServisi2.CloudRMServisi2Client
			mywserv.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
			mywserv.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
			mywserv.Endpoint.Address = New ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi2"))
			Try
				myResult = mywserv.Fakture_ImportDS_Excel_Simple(modConstants.gFirmaGUID, myZagID, DS, mySklad, myVS, modConstants.gNC, modConstants.gZ)

				If myResult <> "" Then
					If myResult.StartsWith("ERR") Then
						modPomocneFunkcije.WarningMessage(myResult)
						modPomocneFunkcije.SetHourGlass(False)
						Return
					Else
						modPomocneFunkcije.SetHourGlass(False)
						modPomocneFunkcije.MyNotePad(myResult)
						Return
					End If
				Else
					'nista - esencijala
				End If
			Catch ex As Exception
				modPomocneFunkcije.SetHourGlass(False)
				modPomocneFunkcije.GlobalServiceMessage("FaktureDodavanjeViseStavki_Simple", ex.ToString)
				Return
			Finally
				If mywserv.State = ServiceModel.CommunicationState.Faulted Then mywserv.Abort() Else mywserv.Close()
			End Try
        End If
		' Reached only after an empty service result.
		If myCallBack IsNot Nothing Then
			myCallBack.Invoke()
		End If
		Close()
	End Sub

	Private Sub GV_SelectionChanged(sender As Object, e As SelectionChangedEventArgs) Handles GV.SelectionChanged
		If myLoading = True Then Return
		Dim rh As Integer = e.ControllerRow
		Dim myKol As Decimal = GV.GetRowCellValue(rh, colKOLICINA)
		' Adding a row to the selection keeps a quantity the user already typed and sets only a
		' zero quantity to 1.00. Removing a row always resets it to 0.00.
		If e.Action = System.ComponentModel.CollectionChangeAction.Add Then
			If myKol = 0 Then GV.SetRowCellValue(rh, colKOLICINA, FormatNumber(1, 2, , , ))
        ElseIf e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            GV.SetRowCellValue(rh, colKOLICINA, FormatNumber(0, 2, , , ))
        ElseIf e.Action = System.ComponentModel.CollectionChangeAction.Refresh Then
            ' A refresh covers bulk changes such as select all. Selected rows at zero become 1.
            ' Unselected rows are reset to 0 only when nothing is selected, so typed quantities on
            ' unselected rows survive a partial selection.
            For i As Integer = 0 To GV.DataRowCount - 1
                Dim myRowKol As Decimal = GV.GetRowCellValue(i, colKOLICINA)
                If GV.IsRowSelected(i) Then
                    If myRowKol = 0 Then GV.SetRowCellValue(i, colKOLICINA, FormatNumber(1, 2, , , ))
                ElseIf GV.SelectedRowsCount = 0 Then
                    GV.SetRowCellValue(i, colKOLICINA, FormatNumber(0, 2, , , ))
                End If
            Next
        End If
    End Sub
End Class
