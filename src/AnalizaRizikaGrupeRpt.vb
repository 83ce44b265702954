''' <summary>
''' Analiza rizika po grupama dospijeca (GKZatvaranjePoGrupama): otvorene stavke partnera
''' (kriptirani niz partnera) po obracunskim jedinicama za period, u cetiri grupe dana do
''' GrupaDo1..GrupaDo4 (clsZatvaranjeStavki.AnalizaRizikaPoGrupama, CloudRMServisi6), kolone kako ih
''' servis da, s ukupnim iznosima.
''' </summary>
Public Class AnalizaRizikaGrupeRpt

    Public Sub New(ByVal KriptiraniNizPartnera As String, ByVal sNizObrJedPLU As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal isPoDok As Boolean,
                   ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short)
        InitializeComponent()

        ' The data is fetched before the fixed header fields are set. The columns are built only
        ' after that, from whatever table comes back.
        Dim ds As DataSet = clsZatvaranjeStavki.AnalizaRizikaPoGrupama(KriptiraniNizPartnera, sNizObrJedPLU, odDatuma, doDatuma, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4)

        FixedResursi()
        ' The subtitle lists the five day groups. For example, limits 30, 60, 90 and 120 give
        ' "(0-30, 31-60, 61-90, 91-120, >120)".
        txtSubTitle.Text = FMDT(odDatuma, DateFormat.ShortDate) & " - " & FMDT(doDatuma, DateFormat.ShortDate) &
            "   (0-" & GrupaDo1 & ", " & (GrupaDo1 + 1) & "-" & GrupaDo2 & ", " & (GrupaDo2 + 1) & "-" & GrupaDo3 & ", " & (GrupaDo3 + 1) & "-" & GrupaDo4 & ", >" & GrupaDo4 & ")"
        ' With no table the report gets no columns and no data source.
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then Kolone(ds.Tables(0))
    End Sub

    ''' <summary>
    ''' One column per column of the table the service gave: the caption in the page header, the
    ''' bound value in the detail band and, for amounts, a report total in the footer.
    ''' </summary>
    Private Sub Kolone(ByVal dt As DataTable)
        ' The source is the whole DataSet, with DataMember naming the table, so every binding
        ' below uses a "Table.Column" path.
        Me.DataSource = dt.DataSet
        Me.DataMember = dt.TableName
        ' Stopping here with zero columns avoids a division by zero in the width calculation.
        If dt.Columns.Count = 0 Then Exit Sub
        ' The printable width is split evenly. For example, a printable width of 750 with 5
        ' columns gives 150 per column.
        Dim sirina As Single = CSng(Me.PageWidth - Me.Margins.Left - Me.Margins.Right) / dt.Columns.Count
        Dim x As Single = 0
        For Each c As DataColumn In dt.Columns
            ' Decimal, Double and Single columns count as amounts. They are right-aligned,
            ' formatted to two decimals and summed in the footer.
            Dim iznos As Boolean = (c.DataType Is GetType(Decimal) OrElse c.DataType Is GetType(Double) OrElse c.DataType Is GetType(Single))
            Dim poravnanje As DevExpress.XtraPrinting.TextAlignment = If(iznos, DevExpress.XtraPrinting.TextAlignment.TopRight, DevExpress.XtraPrinting.TextAlignment.TopLeft)

            Dim naslov As New DevExpress.XtraReports.UI.XRLabel With {.Name = "lbl" & c.ColumnName, .Text = c.ColumnName, .TextAlignment = poravnanje,
                .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 20), .Font = New Font("Tahoma", 7.0!, FontStyle.Bold),
                .Borders = DevExpress.XtraPrinting.BorderSide.Bottom}
            PageHeader.Controls.Add(naslov)

            Dim polje As New DevExpress.XtraReports.UI.XRLabel With {.Name = "fld" & c.ColumnName, .TextAlignment = poravnanje,
                .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 16), .Font = New Font("Tahoma", 7.0!)}
            ' Types that are neither amounts nor dates keep an empty format and show their raw
            ' value.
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
                ' Running over the whole report makes the footer label the grand total of the
                ' column across all rows.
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
        ' The current date and time are appended only when the firm's DatumNaDokumentima setting
        ' is on. The user is shown as first name plus the first letter of the surname and a
        ' period.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
