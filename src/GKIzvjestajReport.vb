Imports DevExpress.XtraReports.UI

''' <summary>
''' Izvjestaj iz kreatora izvjestaja (definicija Naslov): CloudGK KI_Print za period. Kolone
''' izvjestaja su kolone koje servis vrati. Kad je XLS_DT dat (ne Nothing), dobija kopiju podataka
''' za izvoz.
''' </summary>
Public Class GKIzvjestajReport

    ''' <param name="Vrsta">0 sinteticki, 1 analiticki, 2 detaljni</param>
    Public Sub New(ByVal Naslov As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal KontaNaDrugom As Boolean, ByRef XLS_DT As DataTable, ByVal PuniPromet As Boolean)
        MyBase.New()
        InitializeComponent()

        Dim ds As DataSet = Nothing
        SetHourGlass(True)
        Dim Proxy As New CloudGK.CloudGKClient()
        Proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        Proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            ds = Proxy.KI_Print(gFirmaGUID, Naslov, OdDat, DoDat, KontaNaDrugom, PuniPromet)
            Proxy.Close()
        Catch ex As Exception
            GlobalServiceMessage("GKIzvjestajReport", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = Naslov
        txtSubTitle.Text = Choose(Math.Min(Math.Max(Vrsta, 0), 2) + 1, "Sinteticki", "Analiticki", "Detaljni") & " " & FormatDateTime(OdDat, DateFormat.ShortDate) & " - " & FormatDateTime(DoDat, DateFormat.ShortDate)
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        Dim dt As DataTable = ds.Tables(0)
        If XLS_DT IsNot Nothing Then XLS_DT = dt.Copy
        PostaviKolone(PageHeader, Detail, dt, 650)
        Me.DataSource = dt
    End Sub

    ''' <summary>
    ''' Lays out one caption in Zaglavlje and one bound label in Detalj for every column of dt, over
    ''' Sirina: numbers right-aligned with two decimals, dates as dd.MM.yyyy. Used by the reports
    ''' whose layout follows the columns a service returns.
    ''' </summary>
    Friend Shared Sub PostaviKolone(ByVal Zaglavlje As Band, ByVal Detalj As Band, ByVal dt As DataTable, ByVal Sirina As Single)
        If dt Is Nothing OrElse dt.Columns.Count = 0 Then Exit Sub
        Dim w As Single = Sirina / dt.Columns.Count
        Dim x As Single = 0
        For Each c As DataColumn In dt.Columns
            Dim broj As Boolean = {GetType(Decimal), GetType(Double), GetType(Single)}.Contains(c.DataType)
            Dim cijeli As Boolean = {GetType(Integer), GetType(Long), GetType(Short)}.Contains(c.DataType)
            Dim naslov As New XRLabel With {.Text = c.ColumnName, .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(w, 20),
                                            .Font = New Font("Tahoma", 8.0!, FontStyle.Bold), .WordWrap = False}
            Dim polje As New XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(w, 18), .Font = New Font("Tahoma", 8.0!)}
            If broj Then
                polje.DataBindings.Add(New XRBinding("Text", Nothing, c.ColumnName, "{0:n2}"))
            ElseIf c.DataType Is GetType(Date) Then
                polje.DataBindings.Add(New XRBinding("Text", Nothing, c.ColumnName, "{0:dd.MM.yyyy}"))
            Else
                polje.DataBindings.Add(New XRBinding("Text", Nothing, c.ColumnName))
            End If
            If broj OrElse cijeli Then
                naslov.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                polje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            End If
            Zaglavlje.Controls.Add(naslov)
            Detalj.Controls.Add(polje)
            x += w
        Next
    End Sub

End Class
