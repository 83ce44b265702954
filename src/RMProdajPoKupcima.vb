' Builds a sales-by-customer report whose columns are created at run time from whatever table the
' service returns. The constructor sends the filters, grouping fields and period to
' Report_ProdajaPoKupcima. It reads the returned bytes into a DataSet, either through UnZip_MS_HDD
' or as plain XML. It then passes the first table to Kolone, which adds a caption, a bound field
' and, for amounts, a report total for each column. A sintetikaAnalitika of 0 hides the detail
' band, so only the totals print.
Imports System.ServiceModel

''' <summary>
''' Prodaja po kupcima (RMProdajaNabavkaUpitnaForm) za izabrane filtere (DSSource), grupna polja
''' i period kroz CloudRMServisi3.Report_ProdajaPoKupcima, kao RMRealizacijaReport; kolone kako
''' ih servis da, s ukupnim iznosima. Uz sintetiku (0) se stavke ne prikazuju, samo ukupni iznosi.
''' </summary>
Public Class RMProdajPoKupcima

    Public Sub New(ByVal DSSource As DataSet, ByVal GrupnaPolja As String, ByVal KontrolnoPolje As Short, ByVal OdDatum As Date, ByVal DoDatuma As Date,
                   ByVal DnevnaObrada As Boolean, ByVal sintetikaAnalitika As Short, ByVal BarKod As Boolean, ByVal VrstaJM As Short)
        InitializeComponent()

        ' Every exit path below turns the hourglass off again before leaving.
        SetHourGlass(True)
        Dim bZIPovano As Boolean = False
        Dim bytearrayZIP() As Byte = Nothing
        Dim sEX3 As String = ""
        Dim ds As New DataSet
        Dim CRM As New CloudRMServisi3.CloudRMServisi3Client
        CRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        CRM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Try
            ' sEX3 and bZIPovano are read back after the call as the service's message and its
            ' compression flag.
            bytearrayZIP = CRM.Report_ProdajaPoKupcima(gFirmaGUID, DSSource, OdDatum, DoDatuma, GrupnaPolja, KontrolnoPolje, BooleanUBit(DnevnaObrada), BarKod, 0, 0, gLanguage, VrstaJM, 0, sEX3, bZIPovano)
            CRM.Close()
            If Not String.IsNullOrEmpty(sEX3) Then
                ' A message starting with "TIME:" is only shown in a notepad, and building
                ' continues. Any other message stops the report with no columns added.
                If sEX3.StartsWith("TIME:") Then
                    MyNotePad(sEX3)
                Else
                    WarningMessage(sEX3)
                    SetHourGlass(False)
                    Return
                End If
            End If
            ' With no bytes returned, ds stays an empty DataSet, so Kolone is skipped below and
            ' the report has only its fixed labels.
            If Not (bytearrayZIP Is Nothing) Then
                Dim MemStrim As New System.IO.MemoryStream(bytearrayZIP)
                If bZIPovano Then
                    ds = UnZip_MS_HDD(MemStrim)
                Else
                    ds.ReadXml(MemStrim)
                End If
                MemStrim.Dispose()
            End If
        Catch exC As CommunicationException
            GlobalWebServiceMessage()
            SetHourGlass(False)
            Exit Sub
        Catch ex As Exception
            GlobalServiceMessage("RMProdajPoKupcima", ex.ToString)
            SetHourGlass(False)
            Exit Sub
        End Try
        SetHourGlass(False)

        FixedResursi()
        txtSubTitle.Text = FMDT(OdDatum, DateFormat.ShortDate) & " - " & FMDT(DoDatuma, DateFormat.ShortDate)
        If sintetikaAnalitika = 0 Then Detail.Visible = False
        ' Only the first returned table becomes report columns.
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then Kolone(ds.Tables(0))
    End Sub

    ''' <summary>
    ''' One column per column of the table the service gave: the caption in the page header, the
    ''' bound value in the detail band and, for amounts, a report total in the footer.
    ''' </summary>
    Private Sub Kolone(ByVal dt As DataTable)
        ' The report is bound before the empty-table check, so even a table without columns
        ' becomes the data source.
        Me.DataSource = dt.DataSet
        Me.DataMember = dt.TableName
        If dt.Columns.Count = 0 Then Exit Sub
        ' The printable width is split equally. For example, a page width of 850 with margins of
        ' 50 and 50 leaves 750, so five columns get 150 each.
        Dim sirina As Single = CSng(Me.PageWidth - Me.Margins.Left - Me.Margins.Right) / dt.Columns.Count
        Dim x As Single = 0
        For Each c As DataColumn In dt.Columns
            ' Only Decimal, Double and Single count as amounts. Integer columns are left-aligned
            ' and get no total.
            Dim iznos As Boolean = (c.DataType Is GetType(Decimal) OrElse c.DataType Is GetType(Double) OrElse c.DataType Is GetType(Single))
            Dim poravnanje As DevExpress.XtraPrinting.TextAlignment = If(iznos, DevExpress.XtraPrinting.TextAlignment.TopRight, DevExpress.XtraPrinting.TextAlignment.TopLeft)

            ' Names are built from the column name, so each band's controls differ only by their
            ' lbl, fld or sum prefix.
            Dim naslov As New DevExpress.XtraReports.UI.XRLabel With {.Name = "lbl" & c.ColumnName, .Text = c.ColumnName, .TextAlignment = poravnanje,
                .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 20), .Font = New Font("Tahoma", 7.0!, FontStyle.Bold),
                .Borders = DevExpress.XtraPrinting.BorderSide.Bottom}
            PageHeader.Controls.Add(naslov)

            Dim polje As New DevExpress.XtraReports.UI.XRLabel With {.Name = "fld" & c.ColumnName, .TextAlignment = poravnanje,
                .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 16), .Font = New Font("Tahoma", 7.0!)}
            ' Amounts print with two decimals and dates as dd.MM.yyyy. Other types use the default
            ' text.
            Dim format As String = ""
            If iznos Then
                format = "{0:n2}"
            ElseIf c.DataType Is GetType(Date) Then
                format = "{0:dd.MM.yyyy}"
            End If
            polje.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, dt.TableName & "." & c.ColumnName, format))
            Detail.Controls.Add(polje)

            ' The footer total runs over the whole report. For example, rows of 1.50 and 2.25
            ' print 3.75.
            If iznos Then
                Dim zbir As New DevExpress.XtraReports.UI.XRLabel With {.Name = "sum" & c.ColumnName, .TextAlignment = poravnanje,
                    .LocationFloat = New DevExpress.Utils.PointFloat(x, 2), .SizeF = New SizeF(sirina, 16), .Font = New Font("Tahoma", 7.0!, FontStyle.Bold),
                    .Borders = DevExpress.XtraPrinting.BorderSide.Top}
                zbir.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, dt.TableName & "." & c.ColumnName))
                zbir.Summary = New DevExpress.XtraReports.UI.XRSummary With {.Running = DevExpress.XtraReports.UI.SummaryRunning.Report,
                    .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum, .FormatString = "{0:n2}"}
                ReportFooter.Controls.Add(zbir)
            End If
            x += sirina
        Next
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
