' Builds a DevExpress report of shift turnover per article, either from a caller-supplied table or
' from a DataSet fetched from the CloudRMServisi3 WCF service by date range or by shift range. The
' constructor creates and credentials the service client, loads the data, and sets localized
' captions through LR. It then binds the report to a copy of the "PrometSmjeneDT" table and sets
' the quantity formats from gK. Only when the data came from the service does it build fixed-width
' text recaps of payment methods, taxes and categories from the "NP", "Porezi" and "KAT" tables.
Imports System.Net
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRMServisi3

Public Class RMPrometSmjenePoArtReport

    Public Sub New(SourceDT As DataTable, ZaSkladiste As Short, NazivSkladista As String, VrstaSkladista As Short, PoDatumima As Boolean, OdSmjene As Integer, DoSmjene As Integer, OdDatuma As Date, DoDatuma As Date, DnevnaObrada As Byte, SamoSaKase As Byte)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetHourGlass(True)
        Dim DS As New DataSet
        ' The client is created before the branch, so each path must close it, or abort it on
        ' failure, even when no call is made.
        Dim CloudServis As CloudRMServisi3.CloudRMServisi3Client = New CloudRMServisi3.CloudRMServisi3Client()
        CloudServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudServis.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        If SourceDT IsNot Nothing Then
            lblKasa.Text = LR(2091, -1)     ' Kasa
            txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(1869, -1), OdSmjene, LR(609, -1), DoSmjene)  ' Smjene: 
            ' PrometSmjene.RMS_Smjena, PrometSmjene.RMZ_Izlaz, PrometSmjene.RMZ_POS_KASA
            DS.Tables.Add(SourceDT)
            ' The supplied table replaces the service call, so the unused client is closed at
            ' once.
            CloudServis.Close()
            ' A SamoSaKase value of 42 removes the cash-register group header band, and 40 keeps
            ' it but relabels it "Konobar".
            If SamoSaKase = 42 Then
                Bands.Remove(GHKasa)
            ElseIf SamoSaKase = 40 Then
                lblKasa.Text = "Konobar"
            End If

        Else
            lblKasa.Text = LR(2091, -1)     ' "Kasa"
            ' Each service failure below aborts the client, shows a message and leaves the
            ' constructor early, so the report keeps no data source and most captions stay unset.
            Try
                If PoDatumima Then  ' ako je podatumima ----------------------------------------------------------------------------------------
                    DS = CloudServis.PrometSmjene_PoDatumuReport(gFirmaGUID, ZaSkladiste, VrstaSkladista, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, 1)
                    txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608, -1), FormatDateTime(OdDatuma, DateFormat.ShortDate), LR(609, -1), FormatDateTime(DoDatuma, DateFormat.ShortDate))  ' Od datuma:  Do datuma
                Else ' odnosno ako je po smjeni --------------------------------------------------------------------------------------------------
                    DS = CloudServis.PrometSmjene_PoSmjeniReport(gFirmaGUID, ZaSkladiste, VrstaSkladista, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, 1)
                    txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(1869, -1), OdSmjene, LR(609, -1), DoSmjene)  ' Smjene: 
                End If

                CloudServis.Close()
            Catch ex As WebException
                CloudServis.Abort()
                GlobalWebServiceMessage()
                SetHourGlass(False)
                Exit Sub
            Catch ex As Exception
                CloudServis.Abort()
                GlobalServiceMessage("RMPrometSmjenePoArtReport", ex.ToString)
                ex.ToString()
                SetHourGlass(False)
                Exit Sub
            End Try
        End If

        txtTitle.Text = LR(1867, -1)   ' Prikaz prometa u smjenama
        lblSubTitle2.Text = String.Format("{0}: {1}", LR(1041, -1), NazivSkladista) ' Za skladište IzSKLADISTE:

        ' SifraArtikla NazivArtikla; Kolicina; Cijena; Popust; Iznos
        lblSifra.Text = LR(181, -1)     ' Šifra
        lblNaziv.Text = LR(1118, -1)    ' Naziv
        lblKolicina.Text = LR(929, -1)  ' Količina
        lblCijena.Text = LR(922, -1)    ' Cijena
        lblPopust.Text = LR(1077, -1)   ' Popust
        lblIznos.Text = LR(709, -1)     ' Iznos
        lblTotal.Text = LR(557, -1)     ' Ukupno

        FixedResursi()
        ' The caller's table must be named "PrometSmjeneDT", or the lookup fails. A copy is bound
        ' because DS is disposed at the end of the constructor.
        Me.DataSource = DS.Tables("PrometSmjeneDT").Copy
        Me.DataMember = "PrometSmjeneDT"
        ' The doubled braces escape to literal braces, so a gK of 3 yields "{0:n3}", which shows
        ' three decimals.
        fldKolicina.DataBindings(0).FormatString = String.Format("{{0:n{0}}}", gK)

        ' A Group running summary restarts the quantity total for each group instead of
        ' accumulating over the whole report.
        Dim SumPrvi1 As New XRSummary With {
            .FormatString = String.Format("{{0:n{0}}}", gK),
            .IgnoreNullValues = True,
            .Running = SummaryRunning.Group
        }
        fldKolicinaSum.Summary = SumPrvi1
        ' The recaps need the extra "NP", "Porezi" and "KAT" tables that only the service DataSet
        ' carries. A caller-supplied table gets empty recap labels instead.
        If SourceDT Is Nothing Then
            Dim NP As String = ""
            Dim RETURN_STRING As String = "Rekapitulacija načina plaćanja" & Chr(13) & Chr(10)
            Dim POSITION As Integer
            For POSITION = 0 To DS.Tables("NP").Rows.Count - 1
                NP = DS.Tables("NP").Rows(POSITION).Item("NP_NAZIV") & ":"
                ' A name plus colon is padded right to 20 characters and the amount is padded left
                ' to 24, so lines stay aligned only while names are under 20 characters.
                RETURN_STRING &= NP.PadRight(20)
                NP = FormatNumber(NullToNula(DS.Tables("NP").Rows(POSITION).Item("Uplata")), 2)
                RETURN_STRING &= NP.PadLeft(24) & Chr(13) & Chr(10)
            Next
            lblNacinPlacanja.Text = RETURN_STRING

            Dim Stopa As String = ""
            RETURN_STRING = ""
            RETURN_STRING &= "Rekapitulacija poreza" & Chr(13) & Chr(10)
            ' The header columns match the later pads of 10, 16 and 11 characters for rate, base
            ' and tax.
            RETURN_STRING = String.Format("{0}Stopa     %        Osnovica        PDV{1}", RETURN_STRING, Chr(13) & Chr(10))
            For POSITION = 0 To DS.Tables("Porezi").Rows.Count - 1
                ' Stopa is reused as scratch text for each column of the tax row in turn.
                Stopa = DS.Tables("Porezi").Rows(POSITION).Item("RMS_TARIFA")
                RETURN_STRING &= Stopa
                Stopa = DS.Tables("Porezi").Rows(POSITION).Item("RMS_POREZPOS")
                RETURN_STRING &= Stopa.PadLeft(10)
                Stopa = FMDec(DS.Tables("Porezi").Rows(POSITION).Item("Osnovica"), 2)
                RETURN_STRING &= Stopa.PadLeft(16)
                Stopa = FMDec(DS.Tables("Porezi").Rows(POSITION).Item("Porez"), 2)
                RETURN_STRING &= Stopa.PadLeft(11) & Chr(13) & Chr(10)
            Next
            lblRekapitulacijaPoreza.Text = RETURN_STRING

            Stopa = ""
            RETURN_STRING = ""
            RETURN_STRING &= "Rekapitulacija Kategorija" & Chr(13) & Chr(10)
            For POSITION = 0 To DS.Tables("KAT").Rows.Count - 1
                Stopa = DS.Tables("KAT").Rows(POSITION).Item("KAT") & ":"
                RETURN_STRING &= Stopa.PadRight(20)
                Stopa = FormatNumber(NullToNula(DS.Tables("KAT").Rows(POSITION).Item("IZNOS")), 2)
                RETURN_STRING &= Stopa.PadLeft(24) & Chr(13) & Chr(10)
            Next
            lblKategorije.Text = RETURN_STRING

        Else
            lblRekapitulacijaPoreza.Text = ""
            lblNacinPlacanja.Text = ""
            lblKategorije.Text = ""
        End If

        DS.Dispose()
        SetHourGlass(False)
    End Sub
    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        ' With DatumNaDokumentima set, the current date and time are appended after the user's
        ' name.
        If GetFirma.DatumNaDokumentima Then
            ' The result is the first name followed by the surname initial and a dot.
            txtUser.Text = String.Format("{0} {1}. {2}", GetUser.Ime, Strings.Left(GetUser.Prezime, 1), Now)
        Else
            txtUser.Text = String.Format("{0} {1}. ", GetUser.Ime, Strings.Left(GetUser.Prezime, 1))
        End If
    End Sub
End Class
