Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet.Export
Imports DevExpress.XtraSpreadsheet.Forms
Imports DevExpress.XtraSpreadsheet.Localization
Imports DevExpress.XtraSpreadsheet.Menu
Imports DevExpress.XtraSpreadsheet.Model
Imports LineWin.CloudRMServisi3
Imports System.ServiceModel

Partial Public Class RMPrometSmjeneReport
    Inherits DevExpress.XtraReports.UI.XtraReport
    Sub New(ZaSkladiste As Short, NazivSkladista As String, VrstaSkladista As Short, PoDatumima As Boolean, OdSmjene As Integer, DoSmjene As Integer, OdDatuma As Date, DoDatuma As Date, DnevnaObrada As Byte, SamoSaKase As Byte)
        InitializeComponent()
        ' The hourglass is switched off again on every exit path: in both catch branches and at
        ' the normal end.
        SetHourGlass(True)

        Dim ds As New DataSet

        Dim proxy As New LineWin.CloudRMServisi3.CloudRMServisi3Client

        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials and the endpoint address are set before the first call, and the address is
        ' resolved at runtime.
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Try

            ' PoDatumima selects both the service method and the subtitle text, so the subtitle
            ' always shows the range that was actually queried.
            If PoDatumima Then
                ds = proxy.PrometSmjene_PoDatumuReport(gFirmaGUID, ZaSkladiste, VrstaSkladista, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, 0)
                txtSubTitle.Text = $"{LR(608, -1)}:{FormatDateTime(OdDatuma, DateFormat.ShortDate)}  {LR(609, -1)}:{FormatDateTime(DoDatuma, DateFormat.ShortDate)}"
            Else
                ds = proxy.PrometSmjene_PoSmjeniReport(gFirmaGUID, ZaSkladiste, VrstaSkladista, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, 0)
                txtSubTitle.Text = $"{LR(1869, -1)}:{OdSmjene}  {LR(609, -1)}:{DoSmjene}"
            End If

            ' Close runs only on success; the catch blocks use Abort instead, because closing a
            ' faulted WCF channel throws.
            proxy.Close()
        Catch ex As System.Net.WebException
            proxy.Abort()
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch exc As Exception
            proxy.Abort()
            SetHourGlass(False)
            GlobalServiceMessage("RMPrometFakturaReport", exc.ToString)
            exc.ToString()
            Exit Sub
        End Try

        txtTitle.Text = LR(1867, -1)
        lblSubTitle2.Text = $"{LR(1041, -1)}: {NazivSkladista}"

        lblNaziv.Text = LR(1438, -1)
        lblIznos.Text = LR(2032, -1)
        lblTotal.Text = LR(557, -1)
        lblKasa.Text = LR(2091, -1)
        lblSmjena.Text = LR(2092, -1)

        FixedResursi()

        ' Binding to a copy keeps the report's table independent of ds, which is disposed at the
        ' end.
        Me.DataSource = ds.Tables("PrometSmjeneDT").Copy
        Me.DataMember = "PrometSmjeneDT"

        Dim R As String = ""
        Dim Tmp As String = "Rekapitulacija načina plaćanja" & vbCrLf
        ' Each line holds the name plus a colon, padded right to 20 characters, then the amount
        ' formatted to two decimals and right-aligned in 24. For example, an amount of 1234.5
        ' becomes a 44-character line when the name fits within 20 characters.
        For i = 0 To ds.Tables("NP").Rows.Count() - 1
            R = ds.Tables("NP").Rows(i)("NP_NAZIV") & ":"
            Tmp = Tmp & R.PadRight(20)
            R = FormatNumber(NullToNula(ds.Tables("NP").Rows(i)("Uplata")), 2)
            Tmp = Tmp & R.PadLeft(24) & vbCrLf
        Next
        lblNacinPlacanja.Text = Tmp
        R = ""
        Tmp = ""
        Tmp = "Rekapitulacija poreza" & vbCrLf
        Tmp = Tmp & "Stopa     %        Osnovica        PDV" & vbCrLf
        ' Each tax row places the rate right-aligned in 10 characters, the base in 16 and the tax
        ' in 11, after the tariff text.
        For i = 0 To ds.Tables("Porezi").Rows.Count() - 1
            R = NullToPrazno(ds.Tables("Porezi").Rows(i)("RMS_TARIFA"))
            Tmp = Tmp & R
            R = ds.Tables("Porezi").Rows(i)("RMS_POREZPOS")
            Tmp = Tmp & R.PadLeft(10)
            R = FMDec(ds.Tables("Porezi").Rows(i)("Osnovica"), 2)
            Tmp = Tmp & R.PadLeft(16)
            R = FMDec(ds.Tables("Porezi").Rows(i)("Porez"), 2)
            Tmp = Tmp & R.PadLeft(11) & vbCrLf
        Next
        lblRekapitulacijaPoreza.Text = Tmp

        R = ""
        Tmp = ""
        Tmp = "Rekapitulacija Kategorija" & vbCrLf
        For i = 0 To ds.Tables("KAT").Rows.Count() - 1
            R = ds.Tables("KAT").Rows(i)("KAT") & ":"
            Tmp = Tmp & R.PadRight(20)
            R = FormatNumber(NullToNula(ds.Tables("KAT").Rows(i)("IZNOS")), 2)
            Tmp = Tmp & R.PadLeft(24) & vbCrLf
        Next
        lblKategorije.Text = Tmp

        ds.Dispose()

        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' The user's first name and surname initial are always shown, but the current timestamp is
    ''' appended only when the firm's DatumNaDokumentima flag is set.
    ''' </summary>
    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = $"{GetUser.Ime} {Strings.Left(GetUser.Prezime, 1)}. {Now}"
        Else
            txtUser.Text = $"{GetUser.Ime} {Strings.Left(GetUser.Prezime, 1)}. "
        End If
    End Sub

End Class
