' Builds the report entirely in its constructor. It fills the header texts, then fetches a dataset
' from the service using the auto-login credentials and the service address looked up by name. The
' report is bound only when there is no exception and no service message, and at least one table
' comes back.
Imports System.ServiceModel

''' <summary>
''' Kalo (rastep, kvar, lom) za period, skladista, grupe i vrste dokumenata (Kalo_Report); kolone izvjestaja
''' su kolone tabele koju servis vrati. Sinteticki pregled se navodi u podnaslovu.
''' </summary>
Public Class RMKaloReport

    Public Sub New(ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal NizGrupa As String, ByVal NizVD As String, ByVal VS As VrsteSkladista, ByVal Sinteticki As Boolean)
        InitializeComponent()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = "Kalo"
        txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608), FormatDateTime(OdDat, DateFormat.ShortDate), LR(609), FormatDateTime(DoDat, DateFormat.ShortDate))
        ' The synthetic flag only changes the subtitle here; it is not among the values sent to
        ' the service.
        If Sinteticki Then txtSubTitle.Text &= "  (sint.)"

        Dim DS As DataSet = Nothing
        Dim sMessage As String = ""
        Dim CloudClient As New CloudRM5.CloudRM5Client
        CloudClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM5"))
        Try
            ' The storage-type enum is sent as a Short, and sMessage is filled by the service
            ' through its by-reference parameter.
            DS = CloudClient.Kalo_Report(gFirmaGUID, OdDat, DoDat, NizSkladista, NizGrupa, NizVD, CShort(VS), sMessage)
            CloudClient.Close()
        Catch ex As Exception
            GlobalServiceMessage("RMKaloReport", ex.ToString)
            Exit Sub
        End Try
        ' A non-empty service message is shown as a warning and stops binding, even if a dataset
        ' was also returned.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If DS Is Nothing OrElse DS.Tables.Count = 0 Then Exit Sub

        Me.DataSource = DS
        Me.DataMember = DS.Tables(0).TableName
        KoloneLabele(Me, PageHeader, Detail, DS.Tables(0))
    End Sub

End Class
