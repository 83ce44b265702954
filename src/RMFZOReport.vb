' Builds an FZO or ZZO report for a date range and warehouse list by fetching a DataSet from the
' CloudRM5 service and binding the report to its first table. The public constructor passes False,
' so it builds FZO; the protected one chooses by flag. The header texts are set before the call,
' so they remain when an exception, a non-blank service message or an empty result ends
' construction with nothing bound.
Imports System.ServiceModel

''' <summary>
''' FZO izvjestaj za period i niz skladista (FZO_Report; ZZO_Report za RMZZOReport); kolone izvjestaja su
''' kolone tabele koju servis vrati.
''' </summary>
Public Class RMFZOReport

    Public Sub New(ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String)
        Me.New(OdDat, DoDat, NizSkladista, False)
    End Sub

    Protected Sub New(ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal ZZO As Boolean)
        InitializeComponent()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = If(ZZO, "ZZO", "FZO")
        txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608), FormatDateTime(OdDat, DateFormat.ShortDate), LR(609), FormatDateTime(DoDat, DateFormat.ShortDate))

        Dim DS As DataSet = Nothing
        Dim sMessage As String = ""
        Dim CloudClient As New CloudRM5.CloudRM5Client
        CloudClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM5"))
        Try
            ' The service reports problems through sMessage as well as by exception, so the
            ' message is checked after a successful call.
            DS = If(ZZO, CloudClient.ZZO_Report(gFirmaGUID, OdDat, DoDat, NizSkladista, sMessage), CloudClient.FZO_Report(gFirmaGUID, OdDat, DoDat, NizSkladista, sMessage))
            CloudClient.Close()
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType.Name, ex.ToString)
            Exit Sub
        End Try
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If DS Is Nothing OrElse DS.Tables.Count = 0 Then Exit Sub

        Me.DataSource = DS
        Me.DataMember = DS.Tables(0).TableName
        ' The page-header labels and detail fields come from the returned table's columns, so its
        ' schema decides the layout.
        KoloneLabele(Me, PageHeader, Detail, DS.Tables(0))
    End Sub

End Class
