' Builds the data for a price-label report and sets up its layout before printing. The constructor
' gets label rows from the CloudRM web service. It asks either for a whole document by RMZ_ID with
' an encrypted sort order, or for a copy of a caller-supplied table of chosen items, in which case
' missing items are added from cached store prices. It then copies rows so each label prints as
' many times as needed: by package count, by quantity, or by the caller's KOL column. The finished
' table replaces the report's data, and the label borders can be turned off.
Imports DevExpress.XtraReports.UI
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms

''' <summary>
''' Summary description for RMLabeleReport3x8B
''' </summary>
Public Class RMLabeleReport3x8B
	Inherits DevExpress.XtraReports.UI.XtraReport

	Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)

		'
		' Required for Windows Form Designer support
		'
		InitializeComponent()

		Dim ds As New Data.DataSet("Izvjestaji1")
		' The client's credentials and endpoint must be set before either service call below.
		Dim oCloud As New CloudRM.CloudRMClient
		Dim sErrMsg As String = String.Empty
		'* poziv servisa
		oCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		oCloud.ClientCredentials.UserName.Password = gAutoLoginPassword
		oCloud.Endpoint.Address = New Global.System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
		'poziv web servisa
		If DT Is Nothing Then
			Try
				Dim sSort As String = ""
				Dim sTempIV As String = ""
				' The IV produced by the encryption is put in front of the ciphertext, so the
				' service gets both in one string.
				sSort = EncryptString(Sort, sTempIV)
				sSort = sTempIV & sSort
				ds = oCloud.PrintReports(gFirmaGUID, RMZ_ID, sSort, sErrMsg)
				oCloud.Close()
				' If the service returns an error text or throws, the constructor warns and
				' returns before any data is bound to the report.
				If Not String.IsNullOrEmpty(sErrMsg) Then
					WarningMessage(sErrMsg)
					Exit Sub
				End If
			Catch ex As Exception
				oCloud.Abort()
				GlobalServiceMessage("RMLabeleReport", ex.ToString)
				Exit Sub
			End Try

		Else
			Try
				Dim dsTemp As New DataSet("DS")
				Dim dtTemp As New DataTable
				' The caller's table is copied so that renaming it and adding it to a new DataSet
				' leaves the original untouched.
				dtTemp = DT.Copy
				dtTemp.TableName = "DT"
				dsTemp.Tables.Add(dtTemp)
				ds = oCloud.PrintReports_Labele(gFirmaGUID, dsTemp, Sklad, VS, sErrMsg)
				oCloud.Close()
				dsTemp.Dispose()
				If Not String.IsNullOrEmpty(sErrMsg) Then
					WarningMessage(sErrMsg)
					Exit Sub
				End If
			Catch ex As Exception
				oCloud.Abort()
				GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
				Exit Sub
			End Try
		End If

		' Chosen items the service did not return, matched by code, are built from the cached store
		' prices keyed by store and code. Items not in the cache get no label.
		If Not DT Is Nothing Then
			Dim lUvecU_DS_je As Boolean = False
			Dim dr As DataRow
			Dim ARR(1) As Object
			For ii = 0 To DT.Rows.Count - 1
				lUvecU_DS_je = False
				For jj = 0 To ds.Tables(0).Rows.Count - 1
					If DT.Rows(ii).Item("SKC_SIFRA") = ds.Tables(0).Rows(jj).Item("RMS_SIFRA") Then
						lUvecU_DS_je = True
						Exit For
					End If
				Next
				If Not lUvecU_DS_je Then
					ARR(0) = Sklad
					ARR(1) = DT.Rows(ii).Item("SKC_SIFRA")
					Dim row As Data.DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(ARR)
					If row IsNot Nothing Then
						dr = ds.Tables(0).NewRow
						dr.Item("RMS_SIFRA") = row.Item("SKC_SIFRA")
						dr.Item("RMZ_DOK") = " "
						dr.Item("ART_NAZIV") = row.Item("ART_NAZIV")
						dr.Item("RMZ_TKM") = " "
						dr.Item("RMS_UNESENIBARKOD") = " "
						dr.Item("ART_PAKOVANJE") = 1
						dr.Item("ART_JM") = row.Item("ART_JM")
						dr.Item("RMS_VPC") = row.Item("SKC_CIJENABEZ")
						dr.Item("RMS_MPC") = row.Item("SKC_CIJENASA")
						ds.Tables(0).Rows.Add(dr)
					End If
				End If
			Next
		End If

		' Each row with a quantity gets ceil(quantity / package size) labels. For example, ULAZ 5,
		' IZLAZ 0 and PAKOVANJE 2 give ceil(2.5) = 3, so the original row plus two appended
		' copies.
		If isPaketi Then
			For ii = 0 To ds.Tables(0).Rows.Count - 1
				If (NullToNula(ds.Tables(0).Rows(ii).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(ii).Item("RMS_IZLAZ"))) <> 0D Then
					' A package size of zero is set to 1 so the division below does not fail.
					If ds.Tables(0).Rows(ii).Item("ART_PAKOVANJE") = 0D Then
						ds.Tables(0).Rows(ii).Item("ART_PAKOVANJE") = 1
					End If
					' The upper bound is evaluated once, so copies appended by ImportRow are not
					' expanded again inside this loop.
					For jj = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(ii).Item("RMS_ULAZ") + ds.Tables(0).Rows(ii).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(ii).Item("ART_PAKOVANJE")))
						ds.Tables(0).ImportRow(ds.Tables(0).Rows(ii))
					Next
				End If
			Next
		End If

		' Quantity copies are skipped only when package copies were already made from
		' service-document data.
		If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

			If DT Is Nothing Then

				For iii = 0 To ds.Tables(0).Rows.Count - 1
					' For this document type the copy count comes from RMS_ZAVISNI_NIV instead of
					' the entered quantity.
					If VD = 72 Then
						If CInt(ds.Tables(0).Rows(iii).Item("RMS_ZAVISNI_NIV")) > 0 Then
							For jjj = 2 To CInt(ds.Tables(0).Rows(iii).Item("RMS_ZAVISNI_NIV"))
								ds.Tables(0).ImportRow(ds.Tables(0).Rows(iii))
							Next
						End If
					ElseIf (ds.Tables(0).Rows(iii).Item("RMS_ULAZ") + ds.Tables(0).Rows(iii).Item("RMS_IZLAZ")) <> 0D Then
						For jjj = 2 To CInt(ds.Tables(0).Rows(iii).Item("RMS_ULAZ") + ds.Tables(0).Rows(iii).Item("RMS_IZLAZ"))
							ds.Tables(0).ImportRow(ds.Tables(0).Rows(iii))
						Next
					End If
				Next

			Else

				For iii = 0 To ds.Tables(0).Rows.Count - 1
					For jjj = 0 To DT.Rows.Count - 1
						If ds.Tables(0).Rows(iii).Item("RMS_SIFRA") = DT.Rows(jjj).Item("SKC_SIFRA") Then
							' A KOL of 3 adds two copies. A KOL of 1 or less adds none.
							For k As Object = 2 To DT.Rows(jjj).Item("KOL")
								ds.Tables(0).ImportRow(ds.Tables(0).Rows(iii))
							Next
						End If
					Next
				Next

			End If

		End If

		' The imported copies and added rows are marked unchanged before the table is copied into
		' the report dataset.
		ds.AcceptChanges()

		RmIzvjestaji1.Tables.Clear()
		RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
		ds.Dispose()

		' The currency label shows the firm's domestic currency.
		Me.lblKM.Text = GetFirma().DomVal

		If BezCrta Then
			Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
			Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
			Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
			Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
			Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
			Me.fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
		End If

	End Sub 'New

End Class
