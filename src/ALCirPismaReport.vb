' Loads one record by ID through the CloudAlati service's CirPisma_Print, sets localized label
' captions, shows a header image from the user's Documents folder, and binds a copy of the first
' returned table into Izvjestaji1. Any error text ends up in txtTekst, and markup-like text
' switches display to txtTextRTF.
Imports DevExpress.XtraRichEdit
Public Class ALCirPismaReport
	Public Sub New(ByVal ID As Integer)

		' This call is required by the Windows Form Designer.
		InitializeComponent()
		Dim IstExtra As Boolean = False
		Dim Repository = New CloudAlati.CloudAlatiClient
		Repository.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		Repository.ClientCredentials.UserName.Password = gAutoLoginPassword
		Repository.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
		Dim Poruka As String = String.Empty
		Dim Temp As New DataSet
		Try
			Temp = Repository.CirPisma_Print(gFirmaGUID, ID)
			Repository.Close()
			If Poruka = "" Then
			End If
		Catch ex As Net.WebException
			Poruka = ex.ToString
			' Abort rather than Close, since a faulted channel cannot close gracefully.
			Repository.Abort()
		Catch ex As Exception
			Poruka = ex.ToString
			Repository.Abort()
		End Try

		lblBroj.Text = LR(369, -1) & ":"
		lblDatum.Text = LR(261, -1) & ":"
		lblPredmet.Text = LR(260, -1) & ":"

		Dim ms = New System.IO.MemoryStream
		Dim myDocumentsPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments
		If (Not myDocumentsPath.EndsWith(System.IO.Path.DirectorySeparatorChar)) _
				Then myDocumentsPath &= System.IO.Path.DirectorySeparatorChar
		' The file name is the first ten characters of gFirmaGUID plus "_H" and the firm's image
		' extension. For example, "0123456789abc" with ".png" gives "0123456789_H.png".
		If System.IO.File.Exists(myDocumentsPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija) Then
			ms = New System.IO.MemoryStream(System.IO.File.ReadAllBytes(myDocumentsPath & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija))
			ms.Position = 0
			PBTop.Image = Image.FromStream(ms)
		Else
			PBTop.Image = Nothing
		End If

		If Temp.Tables.Count > 0 Then
			If Temp.Tables(0).Rows.Count > 0 Then
				' Text with "</" or any-case "<IMG" counts as markup. For example, "<p>Hi</p>"
				' matches on "</".
				If Temp.Tables(0).Rows(0)("Tekst").ToString.Contains("</") OrElse _
					Temp.Tables(0).Rows(0)("Tekst").ToString.ToUpper.Contains("<IMG") Then
					IstExtra = True
				End If
			End If
		End If

		Izvjestaji1.Tables.Clear()
		Try
			' When the service call failed, Temp has no tables, so this throws; the earlier
			' message is kept.
			Izvjestaji1.Tables.Add(Temp.Tables(0).Copy)
		Catch ex As Exception
			' Keeps only the first error.
			If Poruka = "" Then Poruka = ex.Message
		End Try

		Temp.Dispose()

		If Poruka <> "" Then
			txtTekst.Text = Poruka
		End If

		If IstExtra Then
			txtTekst.Visible = False
			txtTextRTF.Visible = True
		End If

	End Sub

End Class
