Imports System.ServiceModel
Imports DevExpress.XtraReports.UI

''' <summary>
''' FZO izvjestaj za period i niz skladista (FZO_Report); kolone izvjestaja su kolone tabele koju servis vrati.
''' </summary>
Public Class RMFZOReport

    Public Sub New(ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String)
        InitializeComponent()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = "FZO"
        txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608), FormatDateTime(OdDat, DateFormat.ShortDate), LR(609), FormatDateTime(DoDat, DateFormat.ShortDate))

        Dim DS As DataSet = Nothing
        Dim sMessage As String = ""
        Dim CloudClient As New CloudRM5.CloudRM5Client
        CloudClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM5"))
        Try
            DS = CloudClient.FZO_Report(gFirmaGUID, OdDat, DoDat, NizSkladista, sMessage)
            CloudClient.Close()
        Catch ex As Exception
            GlobalServiceMessage("RMFZOReport", ex.ToString)
            Exit Sub
        End Try
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If DS Is Nothing OrElse DS.Tables.Count = 0 Then Exit Sub

        Me.DataSource = DS
        Me.DataMember = DS.Tables(0).TableName
        Kolone(DS.Tables(0))
    End Sub

    ''' <summary>Svaka kolona tabele: naslov u zaglavlju strane, vrijednost u detalju (iznosi na dvije decimale).</summary>
    Private Sub Kolone(ByVal dt As DataTable)
        If dt.Columns.Count = 0 Then Exit Sub
        Dim sirina As Single = CSng(Math.Floor((PageWidth - Margins.Left - Margins.Right) / dt.Columns.Count))
        Dim x As Single = 0
        For Each col As DataColumn In dt.Columns
            Dim iznos As Boolean = (col.DataType Is GetType(Decimal) OrElse col.DataType Is GetType(Double))
            Dim naslov As New XRLabel With {.Text = col.ColumnName, .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18),
                                            .Borders = DevExpress.XtraPrinting.BorderSide.Bottom}
            PageHeader.Controls.AddRange(New XRControl() {naslov})
            Dim polje As New XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18)}
            If iznos Then polje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            polje.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, dt.TableName & "." & col.ColumnName, If(iznos, "{0:n2}", ""))})
            Detail.Controls.AddRange(New XRControl() {polje})
            x += sirina
        Next
    End Sub

End Class
