' Builds a printable payment receipt that shows the same details twice, as two copies built from
' parallel label sets. The constructor fills both copies with the firm data, a customer address
' block, the invoice reference, the payment date, the description and the amount. In GK mode it
' can replace the invoice reference and recipient with data fetched from the CloudRM service.
' Optional flags then hide the recipient or add warehouse details.
Imports DevExpress.XtraReports.UI

Public Class RMPOSUplateReport

    Public Sub New(ByVal Dok As String, ByVal DatDok As Date, ByVal IznosFakture As Decimal, _
                    ByVal KupacID As String, ByVal KupacNaziv As String, ByVal PrimalacOpis As String, _
                    ByVal IznosUplate As Decimal, ByVal OpisKnjizenja As String, ByVal DatumUplate As Date, _
                   Optional ByVal VezniID As Integer = 0, Optional ByVal isGK As Boolean = False, _
                   Optional ByVal Isti_Priomalac As Int16 = 0, Optional ByVal SkladID As Int16 = 0)
        MyBase.New()
        ' The label assignments below need the controls that this call creates, so it must come
        ' first.
        Me.InitializeComponent()

        Dim Kupac As String = ""
        ' The customer name comes from KupacNaziv, but the street, city, country and JIB come from
        ' the partner record looked up by KupacID. All five lines are joined into one label.
        Dim KUP As New classPartneri(KupacID)

        Kupac = KupacNaziv & vbNewLine
        Kupac = Kupac & KUP.Ulica & vbNewLine
        Kupac = Kupac & KUP.Zip & " " & KUP.GradIme & vbNewLine
        Kupac = Kupac & KUP.DrzavaPartnera & vbNewLine
        Kupac = Kupac & KUP.JIB

        lblFirma1.Text = GetFirma.FirmaIme
        lblFirma2.Text = GetFirma.Adresa
        lblFirma3.Text = GetFirma.ZIP & " " & GetFirma.GradIme
        lblFirma4.Text = GetFirma.Tel
        lblKupac.Text = Kupac
        lblPrimalac.Text = PrimalacOpis
        ' Amounts are shown with two decimal places, grouped by the current culture. For example,
        ' 1500 becomes "1,500.00" under an en-US culture.
        lblDok.Text = "po Fakturi broj " & Dok & " od " & FormatDateTime(DatDok, DateFormat.ShortDate) & " u iznosu od " & FormatNumber(IznosFakture, 2) & " KM"
        lblDatumUplate.Text = FormatDateTime(DatumUplate, DateFormat.ShortDate)
        lblOpis.Text = OpisKnjizenja
        lblIznos.Text = FormatNumber(IznosUplate, 2)
        lblUkupno.Text = lblIznos.Text

        ' The second copy mirrors the first, and every later step updates both sets, so any new
        ' change must do the same.
        lblFirma11.Text = lblFirma1.Text
        lblFirma12.Text = lblFirma2.Text
        lblFirma13.Text = lblFirma3.Text
        lblFirma14.Text = lblFirma4.Text

        lblKupac2.Text = lblKupac.Text
        lblPrimalac2.Text = lblPrimalac.Text
        lblDok2.Text = "po Fakturi broj " & Dok & " od " & FormatDateTime(DatDok, DateFormat.ShortDate) & " u iznosu od " & FormatNumber(IznosFakture, 2) & " KM"
        lblDatumUplate2.Text = FormatDateTime(DatumUplate, DateFormat.ShortDate)
        lblOpis2.Text = OpisKnjizenja
        lblIznos2.Text = FormatNumber(IznosUplate, 2)
        lblUkupno2.Text = lblIznos2.Text

        ' In GK mode, the invoice date and amount are left out of the reference line.
        If isGK Then
            lblDok.Text = "po Fakturi broj " & Dok
            lblDok2.Text = lblDok.Text
        End If

        ' If the service returns an error string or throws, the message goes into the title and
        ' the constructor returns at once. That skips recipient hiding and the warehouse
        ' additions.
        If isGK And VezniID > 0 Then
            Dim ds As New DataSet
            Dim rm As New CloudRM.CloudRMClient
            rm.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            rm.ClientCredentials.UserName.Password = gAutoLoginPassword
            rm.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Dim err As String = ""
            Try
                ds = rm.POS_Fakture_Otplatni_Uplata_Kredita_Print_GK(gFirmaGUID, VezniID, err)
                rm.Close()
                If Not err = "" Then lblTitle.Text = err : Exit Sub
            Catch ex As Exception
                rm.Abort()
                lblTitle.Text = ex.Message : Exit Sub
            End Try

            ' Only the first returned row is used. An empty result keeps the shortened GK
            ' reference.
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                lblDok.Text = "po Fakturi broj " & ds.Tables(0).Rows(0).Item("RMZ_DOK") & " od " & FormatDateTime(CDate(ds.Tables(0).Rows(0).Item("RMZ_DATDOK")), DateFormat.ShortDate) & " u iznosu od " & FormatNumber(ds.Tables(0).Rows(0).Item("MPV"), 2) & " KM"
                lblDok2.Text = lblDok.Text
                lblPrimalac.Text = ds.Tables(0).Rows(0).Item("RMZ_PRIMALACOPIS")
                lblPrimalac2.Text = lblPrimalac.Text
            End If
            ds.Dispose()

        End If

        ' Only the value 1 hides the recipient labels on both copies.
        If Isti_Priomalac = 1 Then
            L1Primalac.Visible = False
            L2Primalac.Visible = False
            lblPrimalac.Visible = False
            lblPrimalac2.Visible = False
        End If

        ' A nonzero SkladID adds the warehouse name to the firm name and its phone to the phone
        ' line on both copies.
        If Not SkladID = 0 Then
            Dim sk As New classSklad(SkladID)

            lblFirma1.Text = lblFirma1.Text & " " & sk.NazivSkladista
            lblFirma11.Text = lblFirma11.Text & " " & sk.NazivSkladista

            lblFirma4.Text = lblFirma4.Text & " " & sk.SKH_Telefon
            lblFirma14.Text = lblFirma14.Text & " " & sk.SKH_Telefon

            sk.Dispose()
        End If
    End Sub

End Class
