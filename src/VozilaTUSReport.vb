' Builds a report whose columns are created at run time from whatever table the vehicle-service
' TUS call returns. The constructor calls CloudServisiVozila with the logged-in credentials, the
' firm, the period and the service object. It stops on a returned message or an exception.
' Otherwise it fills the fixed header texts and hands the first table to Kolone. Kolone lays out,
' for each column, a header label, a bound detail label and, for amounts, a summed footer label,
' side by side across the printable width.
Imports System.ServiceModel

''' <summary>
''' TUS izvjestaj servisa vozila (UpitnaDatumiForm, opcija 3) na dan DoDat prema danu OdDat, za
''' objekat servisa, kroz CloudServisiVozila.TUSReport; kolone kako ih servis da, s ukupnim iznosima.
''' </summary>
Public Class VozilaTUSReport

    Public Sub New(ByVal DoDat As Date, ByVal OdDat As Date)
        InitializeComponent()

        ' A new client is made for each report; it is closed after a successful call and aborted
        ' in the catch, so a faulted channel is never closed normally.
        Dim reportClient As New CloudServisiVozila.CloudServisiVozilaClient
        reportClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        reportClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        reportClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))
        Dim sError As String = String.Empty
        Dim ds As DataSet = Nothing
        Try
            ' sError is filled by the service; a non-empty message makes the constructor return
            ' before FixedResursi and Kolone, so neither the header texts nor any columns are set.
            ds = reportClient.TUSReport(gFirmaGUID, DoDat, OdDat, gServisiVozilaObjekatID, sError)
            reportClient.Close()
            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
                Exit Sub
            End If
        Catch ex As Exception
            reportClient.Abort()
            GlobalServiceMessage("VozilaTUSReport", ex.ToString)
            Exit Sub
        End Try

        FixedResursi()
        ' The subtitle prints OdDat first and DoDat second, so it reads as from–to even though the
        ' constructor receives DoDat first.
        txtSubTitle.Text = FMDT(OdDat, DateFormat.ShortDate) & " - " & FMDT(DoDat, DateFormat.ShortDate)
        ' Only the first table is laid out; a null DataSet or one with no tables leaves the report
        ' with its designer controls only.
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then Kolone(ds.Tables(0))
    End Sub

    ''' <summary>
    ''' One column per column of the table the service gave: the caption in the page header, the
    ''' bound value in the detail band and, for amounts, a report total in the footer.
    ''' </summary>
    Private Sub Kolone(ByVal dt As DataTable)
        ' The report binds to the whole DataSet with the table name as member; the field bindings
        ' below use the same name as the prefix in "table.column".
        Me.DataSource = dt.DataSet
        Me.DataMember = dt.TableName
        ' Returning here keeps the width from being divided by a column count of zero.
        If dt.Columns.Count = 0 Then Exit Sub
        ' Every column gets the same width: with PageWidth 850, margins 100 and 100 and 4 columns,
        ' each is 650 / 4 = 162.5 units wide, placed at x 0, 162.5, 325 and 487.5.
        Dim sirina As Single = CSng(Me.PageWidth - Me.Margins.Left - Me.Margins.Right) / dt.Columns.Count
        Dim x As Single = 0
        For Each c As DataColumn In dt.Columns
            ' Only Decimal, Double and Single count as amounts; integer columns stay left-aligned
            ' and get no footer total.
            Dim iznos As Boolean = (c.DataType Is GetType(Decimal) OrElse c.DataType Is GetType(Double) OrElse c.DataType Is GetType(Single))
            Dim poravnanje As DevExpress.XtraPrinting.TextAlignment = If(iznos, DevExpress.XtraPrinting.TextAlignment.TopRight, DevExpress.XtraPrinting.TextAlignment.TopLeft)

            ' The control names are built from the column name, so the lbl, fld and sum prefixes
            ' keep the three controls of one column distinct from each other.
            Dim naslov As New DevExpress.XtraReports.UI.XRLabel With {.Name = "lbl" & c.ColumnName, .Text = c.ColumnName, .TextAlignment = poravnanje,
                .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 20), .Font = New Font("Tahoma", 7.0!, FontStyle.Bold),
                .Borders = DevExpress.XtraPrinting.BorderSide.Bottom}
            PageHeader.Controls.Add(naslov)

            Dim polje As New DevExpress.XtraReports.UI.XRLabel With {.Name = "fld" & c.ColumnName, .TextAlignment = poravnanje,
                .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 16), .Font = New Font("Tahoma", 7.0!)}
            ' Columns that are neither amounts nor dates bind with an empty format string, so
            ' their values print as they come.
            Dim format As String = ""
            If iznos Then
                format = "{0:n2}"
            ElseIf c.DataType Is GetType(Date) Then
                format = "{0:dd.MM.yyyy}"
            End If
            polje.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, dt.TableName & "." & c.ColumnName, format))
            Detail.Controls.Add(polje)

            If iznos Then
                Dim zbir As New DevExpress.XtraReports.UI.XRLabel With {.Name = "sum" & c.ColumnName, .TextAlignment = poravnanje,
                    .LocationFloat = New DevExpress.Utils.PointFloat(x, 2), .SizeF = New SizeF(sirina, 16), .Font = New Font("Tahoma", 7.0!, FontStyle.Bold),
                    .Borders = DevExpress.XtraPrinting.BorderSide.Top}
                zbir.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, dt.TableName & "." & c.ColumnName))
                ' A running sum over the whole report, so the footer shows the grand total of all
                ' detail rows, with the same two-decimal format as the detail values.
                zbir.Summary = New DevExpress.XtraReports.UI.XRSummary With {.Running = DevExpress.XtraReports.UI.SummaryRunning.Report,
                    .Func = DevExpress.XtraReports.UI.SummaryFunc.Sum, .FormatString = "{0:n2}"}
                ReportFooter.Controls.Add(zbir)
            End If
            ' The next column starts where this one ends, so the x positions add up to the full
            ' printable width.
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
