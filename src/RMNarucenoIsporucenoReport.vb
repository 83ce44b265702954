' Builds an ordered-versus-delivered report for a date range and a set of filters. The constructor
' encrypts the filter strings and sends them to the CloudRM service's Report_NarucenoIsporuceno
' call. It then reshapes the returned table locally: it hides group headers, converts quantities
' to weight or volume, recomputes the difference column and optionally blanks money amounts.
' Finally it copies the table into RmIzvjestaji1 as the report's data and sets localized captions
' through LR. Service errors are reported and stop the build, while any later exception is shown
' in lblError.
Imports LineWin
Imports DevExpress.XtraReports.UI

Partial Public Class RMNarucenoIsporucenoReport
	Inherits DevExpress.XtraReports.UI.XtraReport


    ''' <summary>
    ''' JM, staJeRazlika and samoKolicine never reach the service and only change the returned data.
    ''' Detalji, KupDob, SamoSaRazlikama and SamoSNarucenim are passed on, and Detalji and KupDob
    ''' also drive the layout below.
    ''' </summary>
    Public Sub New(OdDat As DateTime, DoDat As DateTime, NizSklad As String, NizDob As String, NizGrupa As String, Detalji As Int16, NizZuti As String, KupDob As Int16, SamoSaRazlikama As Int16, JM As Int16, SamoSNarucenim As Boolean, staJeRazlika As Short, samoKolicine As Int16)

        InitializeComponent()

        ' Cleared first because the outer catch writes the exception text here, so an empty label
        ' means the build did not fail after the service call.
        lblError.Text = ""

        Try

            Dim Izv1 As New DataSet("Izvjestaji1")

            ' The client takes its credentials from the auto-login globals and its endpoint
            ' address from Get_BL_Service_URI for "CloudRM".
            Dim CloudRM As New LineWin.CloudRM.CloudRMClient
            CloudRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CloudRM.ClientCredentials.UserName.Password = gAutoLoginPassword
            CloudRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Dim greska As String = String.Empty

            Dim nizSkl As String
            Dim nizDobavljac As String
            Dim nizGrup As String
            Dim nizZut As String
            Dim token As String = String.Empty

            ' Each filter is encrypted with EncryptString, and the token left in token by that
            ' call is prepended to the result. token is reset before the next call so each filter
            ' starts with an empty token.
            nizSkl = EncryptString(NizSklad, token) : nizSkl = token & nizSkl : token = String.Empty
            nizDobavljac = EncryptString(NizDob, token) : nizDobavljac = token & nizDobavljac : token = String.Empty
            nizGrup = EncryptString(NizGrupa, token) : nizGrup = token & nizGrup : token = String.Empty
            nizZut = EncryptString(NizZuti, token) : nizZut = token & nizZut

            Try
                ' greska receives the service's error text. A non-empty value means the returned
                ' data is not used and the report stays unbuilt.
                Izv1 = CloudRM.Report_NarucenoIsporuceno(gFirmaGUID, gLanguage, OdDat, DoDat, nizSkl, nizDobavljac, nizGrup, Detalji, nizZut, KupDob, SamoSaRazlikama, SamoSNarucenim, greska)

                ' The channel is closed on the normal path, while the catch below uses Abort
                ' instead.
                CloudRM.Close()

                If Not String.IsNullOrEmpty(greska) Then
                    WarningMessage(greska)
                    Exit Sub
                End If
            Catch ex As Exception
                ' An exception from the call is reported, the channel is aborted and the build
                ' stops here.
                CloudRM.Abort()
                GlobalServiceMessage("RMNarucenoIsporuceno", ex.ToString)
                Exit Sub
            End Try


            ' NizZuti is read as comma-separated entries of the form "name|state", and the first
            ' four entries map in order to GroupHeader1 to GroupHeader4. For example,
            ' "a|Unchecked,b|Checked,c|Checked,d|Checked" hides only GroupHeader1. GroupHeader3 is
            ' removed from Bands instead of hidden, so its grouping is dropped as well as its
            ' display.
            Dim polje_zuti() As String = NizZuti.Split(",")

            Dim nizRow() As String = polje_zuti(0).ToString.Split("|")
            If nizRow(1) = "Unchecked" Then
                GroupHeader1.Visible = False
            End If

            nizRow = polje_zuti(1).ToString.Split("|")
            If nizRow(1) = "Unchecked" Then
                GroupHeader2.Visible = False
            End If

            nizRow = polje_zuti(2).ToString.Split("|")
            If nizRow(1) = "Unchecked" Then
                Me.Bands.Remove(GroupHeader3)
            End If

            nizRow = polje_zuti(3).ToString.Split("|")
            If nizRow(1) = "Unchecked" Then
                GroupHeader4.Visible = False
            End If

            lblJM2.Text = ""


            ' For JM 1, 2 or 3, each row's five quantity columns (UG, NA, PO, IS, RA) are
            ' multiplied by the article's gross mass, net mass or volume. The article is loaded
            ' per row from its SIFRA. For example, UG 10 with MasaBruto 2.5 becomes 25. The _KM
            ' money columns are left unchanged. lblJM2 is set inside the loop, so it stays empty
            ' when there are no rows or when JM has another value.
            If JM <> 0 Then

                Dim art As classArtikal
                For i = 0 To Izv1.Tables(0).Rows.Count - 1

                    art = New classArtikal(Izv1.Tables(0).Rows(i)("SIFRA"))

                    Select Case JM
                        Case 1 'bruto

                            Izv1.Tables(0).Rows(i)("UG") = Izv1.Tables(0).Rows(i)("UG") * art.MasaBruto
                            Izv1.Tables(0).Rows(i)("NA") = Izv1.Tables(0).Rows(i)("NA") * art.MasaBruto
                            Izv1.Tables(0).Rows(i)("PO") = Izv1.Tables(0).Rows(i)("PO") * art.MasaBruto
                            Izv1.Tables(0).Rows(i)("IS") = Izv1.Tables(0).Rows(i)("IS") * art.MasaBruto
                            Izv1.Tables(0).Rows(i)("RA") = Izv1.Tables(0).Rows(i)("RA") * art.MasaBruto


                            lblJM2.Text = LR(778) & " " & LR(783)

                        Case 2 'neto

                            Izv1.Tables(0).Rows(i)("UG") = Izv1.Tables(0).Rows(i)("UG") * art.MasaNeto
                            Izv1.Tables(0).Rows(i)("NA") = Izv1.Tables(0).Rows(i)("NA") * art.MasaNeto
                            Izv1.Tables(0).Rows(i)("PO") = Izv1.Tables(0).Rows(i)("PO") * art.MasaNeto
                            Izv1.Tables(0).Rows(i)("IS") = Izv1.Tables(0).Rows(i)("IS") * art.MasaNeto
                            Izv1.Tables(0).Rows(i)("RA") = Izv1.Tables(0).Rows(i)("RA") * art.MasaNeto

                            lblJM2.Text = LR(824) & " " & LR(783)

                        Case 3 'm3

                            Izv1.Tables(0).Rows(i)("UG") = Izv1.Tables(0).Rows(i)("UG") * art.Zapremina
                            Izv1.Tables(0).Rows(i)("NA") = Izv1.Tables(0).Rows(i)("NA") * art.Zapremina
                            Izv1.Tables(0).Rows(i)("PO") = Izv1.Tables(0).Rows(i)("PO") * art.Zapremina
                            Izv1.Tables(0).Rows(i)("IS") = Izv1.Tables(0).Rows(i)("IS") * art.Zapremina
                            Izv1.Tables(0).Rows(i)("RA") = Izv1.Tables(0).Rows(i)("RA") * art.Zapremina

                            lblJM2.Text = LR(1779)

                        Case Else 'nista

                    End Select


                Next

                ' Commits the edits so the rows are in the unchanged state before the table is
                ' copied.
                Izv1.AcceptChanges()
            End If

            ' Chooses how RA and RA_KM are rebuilt. Case 1 uses NA minus IS and case 2 uses NA
            ' minus PO, so NA 100 and IS 60 give RA 40. Case 0 keeps the service's values. Because
            ' this runs after the unit conversion, the quantity difference is in the converted
            ' unit. lbnRazlika shows the formula in column numbers.
            Select Case staJeRazlika

                Case 1

                    lbnRazlika.Text = "11=8-10"

                    'recalc razlika
                    For k = 0 To Izv1.Tables(0).Rows.Count - 1
                        Izv1.Tables(0).Rows(k)("RA") = Izv1.Tables(0).Rows(k)("NA") - Izv1.Tables(0).Rows(k)("IS")
                        Izv1.Tables(0).Rows(k)("RA_KM") = Izv1.Tables(0).Rows(k)("NA_KM") - Izv1.Tables(0).Rows(k)("IS_KM")
                    Next

                    Izv1.AcceptChanges()

                Case 2

                    lbnRazlika.Text = "11=8-9"

                    'recalc razlika
                    For k = 0 To Izv1.Tables(0).Rows.Count - 1
                        Izv1.Tables(0).Rows(k)("RA") = Izv1.Tables(0).Rows(k)("NA") - Izv1.Tables(0).Rows(k)("PO")
                        Izv1.Tables(0).Rows(k)("RA_KM") = Izv1.Tables(0).Rows(k)("NA_KM") - Izv1.Tables(0).Rows(k)("PO_KM")
                    Next

                    Izv1.AcceptChanges()

                Case 0
                    'do nothing
            End Select


            ' With samoKolicine 1, the five money columns are set to DBNull. The labels listed
            ' below are given white text so they do not show on a white page.
            If samoKolicine = 1 Then

                For de = 0 To Izv1.Tables(0).Rows.Count - 1
                    Izv1.Tables(0).Rows(de)("UG_KM") = DBNull.Value
                    Izv1.Tables(0).Rows(de)("NA_KM") = DBNull.Value
                    Izv1.Tables(0).Rows(de)("PO_KM") = DBNull.Value
                    Izv1.Tables(0).Rows(de)("IS_KM") = DBNull.Value
                    Izv1.Tables(0).Rows(de)("RA_KM") = DBNull.Value
                Next

                Me.XrLabel16.ForeColor = Color.White
                Me.XrLabel17.ForeColor = Color.White
                Me.XrLabel18.ForeColor = Color.White
                Me.XrLabel19.ForeColor = Color.White
                Me.XrLabel20.ForeColor = Color.White
                Me.XrLabel23.ForeColor = Color.White
                Me.XrLabel24.ForeColor = Color.White
                Me.XrLabel25.ForeColor = Color.White
                Me.XrLabel26.ForeColor = Color.White
                Me.XrLabel27.ForeColor = Color.White
                Me.XrLabel33.ForeColor = Color.White

                Me.XrLabel43.ForeColor = Color.White
                Me.XrLabel44.ForeColor = Color.White
                Me.XrLabel45.ForeColor = Color.White
                Me.XrLabel46.ForeColor = Color.White
                Me.XrLabel47.ForeColor = Color.White
                Me.XrLabel48.ForeColor = Color.White
                Me.XrLabel49.ForeColor = Color.White
                Me.XrLabel50.ForeColor = Color.White
                Me.XrLabel51.ForeColor = Color.White

                Me.XrLabel52.ForeColor = Color.White
                Me.XrLabel53.ForeColor = Color.White
                Me.XrLabel54.ForeColor = Color.White
                Me.XrLabel55.ForeColor = Color.White
                Me.XrLabel56.ForeColor = Color.White

                Me.XrLabel28.ForeColor = Color.White
                Me.XrLabel29.ForeColor = Color.White
                Me.XrLabel30.ForeColor = Color.White
                Me.XrLabel31.ForeColor = Color.White
                Me.XrLabel32.ForeColor = Color.White


            End If

            ' Replaces the designer dataset's tables with a copy of NarucenoIsporucenoDT. The copy
            ' is needed because Izv1 is disposed on the next line.
            RmIzvjestaji1.Tables.Clear()
            RmIzvjestaji1.Tables.Add(Izv1.Tables("NarucenoIsporucenoDT").Copy)
            Izv1.Dispose()

            FixedResursi()

            ' The title suffix depends on KupDob being 0 or any other value. The rest of the title
            ' is the same in both branches.
            If KupDob = 0 Then
                txtTitle.Text = LR(1178).ToUpper & "/" & LR(2343).ToUpper & " (" & LR(152) & ")"
            Else
                txtTitle.Text = LR(1178).ToUpper & "/" & LR(2343).ToUpper & " (" & LR(153) & ")"
            End If

            ' The subtitle shows the requested range as short dates, in the form "from OdDat to
            ' DoDat" using localized words.
            txtSubTitle.Text = LR(608) & ": " & FormatDateTime(OdDat, DateFormat.ShortDate) & " " & LR(609) & " " & FormatDateTime(DoDat, DateFormat.ShortDate)

            lblDok.Text = LR(451)
            lblDatoDok.Text = LR(445)
            lblVrstaDok.Text = LR(938)
            lblUgovor.Text = LR(2401)

            lblNaruceno.Text = LR(1178)
            lblPotvrdjeno.Text = LR(1179)
            lblIsporuceno.Text = LR(2343)

            lblTotal.Text = LR(557)
            lblSifra.Text = LR(181)
            lblKatBroj.Text = LR(340)
            lblJM.Text = LR(1073)
            lblRazlika.Text = LR(1355)

            ' When Detalji is 0, the detail band and the per-document and per-article columns are
            ' hidden. lblSifra is widened to cover their space and gets a different caption.
            If Detalji = 0 Then
                Me.Detail.Visible = False
                Me.lblKatBroj.Visible = False
                Me.lblJM.Visible = False
                Me.lblDok.Visible = False
                Me.lblDatoDok.Visible = False
                Me.lblVrstaDok.Visible = False
                Me.lblSifra.SizeF = New System.Drawing.SizeF(614.0F, 50.08F)
                Me.lblSifra.Text = LR(336)
            End If
        Catch ex As Exception
            ' Any exception after the service call is shown as full text on the report instead of
            ' escaping the constructor. This leaves the report partly configured.
            lblError.Text = ex.ToString
        End Try

    End Sub

    ''' <summary>
    ''' Fills the header and footer texts. An exception here surfaces in lblError through the
    ''' constructor's catch.
    ''' </summary>
    Private Sub FixedResursi()


        ' The user line shows the first name and the surname's initial. The current date and time
        ' are appended only when the company's DatumNaDokumentima setting is on.
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub

End Class
