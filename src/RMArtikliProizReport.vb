Imports System
Imports System.Data
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports System.ServiceModel

Partial Public Class RMArtikliProizReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The margin captions on these two labels come from LR(1606) and LR(1607) in the constructor.
    ''' </summary>
    Friend WithEvents lblUMarza As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRMarza As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' GrupnaPolja is a "|"-separated list of grouping fields and sets how many group headers
    ''' survive. KontrolnoPolje picks the price prefix, sintetikaAnalitika 0 hides detail rows, and
    ''' VrstaJM picks the unit suffix. The remaining arguments go only to the service call;
    ''' sintetikaAnalitika is never sent.
    ''' </summary>
    Sub New(ByVal DSSource As DataSet, ByVal GrupnaPolja As String, ByVal KontrolnoPolje As Short,
                     ByVal OdDatum As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Boolean, ByVal sintetikaAnalitika As Short, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal VrstaJM As Short, Optional ByVal StornoPRI As Short = 0)

        InitializeComponent()
        SetHourGlass(True)

        Dim IsZipped As Boolean = False
        Dim ResponseByte() As Byte
        Dim ErrorString As String = ""
        Dim DTSource As New DataSet

        ' Each report creates its own client, using the global auto-login credentials and the
        ' endpoint address resolved for "CloudRMServisi3".
        Dim konektor = New CloudRMServisi3.CloudRMServisi3Client()
        konektor.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        konektor.ClientCredentials.UserName.Password = gAutoLoginPassword
        konektor.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Try
            ' ErrorString and IsZipped are read only after this call, so the service fills them as
            ' outputs. IsZipped picks how ResponseByte is decoded below.
            ResponseByte = konektor.Report_ArtiProizRazno(gFirmaGUID, DSSource, OdDatum, DoDatuma, GrupnaPolja, KontrolnoPolje, BooleanUBit(DnevnaObrada), False, ProizvUvoznik, ObrJedPrimalac, gLanguage, VrstaJM, StornoPRI, ErrorString, IsZipped)
            konektor.Close()

            If Not String.IsNullOrEmpty(ErrorString) Then
                ' Text starting with "TIME:" is only shown in a notepad and the report still
                ' builds. Any other error text ends the constructor early, so the report keeps no
                ' data source.
                If ErrorString.StartsWith("TIME:") Then
                    MyNotePad(ErrorString)
                Else
                    WarningMessage(ErrorString)
                    SetHourGlass(False)
                    Exit Sub
                End If
            End If

            ' If no bytes come back, DTSource stays empty. The table check below then fails and no
            ' DataSource is set.
            If Not IsNothing(ResponseByte) Then
                Dim memStr As New MemoryStream(ResponseByte)
                If IsZipped Then
                    DTSource = UnZip_MS_HDD(memStr)
                Else
                    DTSource.ReadXml(memStr)
                End If
                memStr.Dispose()
            End If
        Catch ex As CommunicationException
            konektor.Abort()
            GlobalWebServiceMessage()
            SetHourGlass(False)
            Exit Sub
        Catch ex As Exception
            konektor.Abort()
            GlobalServiceMessage(NameOf(RMArtikliProizReport), ex.ToString)
            SetHourGlass(False)
            Exit Sub
        End Try

        ' An empty GrupnaPolja still splits into one element, so GroupHeader1 is kept. For
        ' example, "A|B" gives 2 and removes headers 3 to 5. Five or more fields keep all five
        ' headers.
        Select Case GrupnaPolja.Split("|").GetLength(0)
            Case 0
                Bands.Remove(GroupHeader5)
                Bands.Remove(GroupHeader4)
                Bands.Remove(GroupHeader3)
                Bands.Remove(GroupHeader2)
                Bands.Remove(GroupHeader1)
            Case 1
                Bands.Remove(GroupHeader5)
                Bands.Remove(GroupHeader4)
                Bands.Remove(GroupHeader3)
                Bands.Remove(GroupHeader2)
            Case 2
                Bands.Remove(GroupHeader5)
                Bands.Remove(GroupHeader4)
                Bands.Remove(GroupHeader3)
            Case 3
                Bands.Remove(GroupHeader5)
                Bands.Remove(GroupHeader4)
            Case 4
                Bands.Remove(GroupHeader5)
        End Select

        ' With 0, only group headers and totals print.
        If sintetikaAnalitika = 0 Then
            Detail.Visible = False
        End If

        FixedResursi()
        lblValuta.Text = String.Format("({0})", GetFirma.DomVal)
        ' Values other than 1 to 3 leave just the bracketed home currency, for example "(KM)"
        ' becomes "VPC (KM)" for 2.
        Select Case KontrolnoPolje
            Case 1
                lblValuta.Text = "NC " & lblValuta.Text
            Case 2
                lblValuta.Text = "VPC " & lblValuta.Text
            Case 3
                lblValuta.Text = "MPC " & lblValuta.Text
        End Select

        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(1118)
        lblUlaz.Text = LR(1309)
        lblIzlaz.Text = LR(1310)
        lblStanje.Text = LR(921)
        lblDuguje.Text = LR(453)
        lblPotrazuje.Text = LR(454)
        lblSaldo.Text = LR(485)
        lblUMarza.Text = LR(1606)
        lblRMarza.Text = LR(1607)


        txtTitle.Text = LR(1385)
        txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608), FormatDateTime(OdDatum, DateFormat.ShortDate), LR(609), FormatDateTime(DoDatuma, DateFormat.ShortDate))
        lblTotal.Text = LR(557)

        ' gK sets the decimal count, so gK = 2 gives "{0:n2}", and 1234.5 prints as 1,234.50 with
        ' the current culture's separators. Only the first binding of each field is changed.
        fldKolicina.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldKolicinaG5.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldKolicinaG4.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldKolicinaG3.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldKolicinaG2.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldKolicinaG1.DataBindings(0).FormatString = "{0:n" & gK & "}"

        If VrstaJM <> 0 Then
            Select Case VrstaJM
                Case 1 'Jedinice mjere
                    lblUlaz.Text = lblUlaz.Text & " " & LR(778) & " " & LR(783)
                    lblIzlaz.Text = lblIzlaz.Text & " " & LR(778) & " " & LR(783)
                Case 2 'Pakovanja
                    lblUlaz.Text = lblUlaz.Text & " " & LR(824) & " " & LR(783)
                    lblIzlaz.Text = lblIzlaz.Text & " " & LR(824) & " " & LR(783)
                Case 3 'U kalku
                    lblUlaz.Text = lblUlaz.Text & " " & LR(1779)
                    lblIzlaz.Text = lblIzlaz.Text & " " & LR(1779)
                    ' The extra " m2" suffix is added only for the firm with this exact JIB.
                    If GetFirma.JIB = "4202001540005" Then
                        lblUlaz.Text = lblUlaz.Text & " m2"
                        lblIzlaz.Text = lblIzlaz.Text & " m2"
                    End If
            End Select
        End If

        If DTSource.Tables.Contains("ArtProizvDT") Then
            ' Copy gives the report its own table, which is not affected when DTSource is disposed
            ' at the end. DataMember is set even when the table is missing.
            Me.DataSource = DTSource.Tables("ArtProizvDT").Copy
        End If
        Me.DataMember = "ArtProizvDT"

        SetHourGlass(False)
        DTSource.Dispose()

    End Sub


    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            ' The text is first name, surname initial and a dot, followed by the current date and
            ' time only when the firm prints dates on documents.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            ' When the firm does not print dates on documents, the caption ends after the
            ' initial's dot and a space.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub

End Class
