' Builds the report entirely in its constructor. It fills the header texts, then fetches a dataset
' from the service using the auto-login credentials and the service address looked up by name. The
' report is bound to the result only when the call succeeds and returns at least one table.
Imports System.ServiceModel

''' <summary>
''' Obrazac IKUL za artikal, period i niz skladista (IKULObrazac_Report); kolone izvjestaja su kolone
''' tabele koju servis vrati.
''' </summary>
Public Class RMIKULObrazacReport

    Public Sub New(ByVal ZaSifru As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String)
        InitializeComponent()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = "IKUL - " & ZaSifru
        txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608), FormatDateTime(OdDat, DateFormat.ShortDate), LR(609), FormatDateTime(DoDat, DateFormat.ShortDate))

        Dim DS As DataSet = Nothing
        Dim CloudClient As New CloudRMServisi2.CloudRMServisi2Client
        CloudClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Try
            DS = CloudClient.IKULObrazac_Report(gFirmaGUID, ZaSifru, OdDat, DoDat, NizSkladista)
            CloudClient.Close()
        Catch ex As Exception
            GlobalServiceMessage("RMIKULObrazacReport", ex.ToString)
            Exit Sub
        End Try
        If DS Is Nothing OrElse DS.Tables.Count = 0 Then Exit Sub

        ' Only the first table is bound and passed on for the columns; any further tables in the
        ' result are not used.
        Me.DataSource = DS
        Me.DataMember = DS.Tables(0).TableName
        KoloneLabele(Me, PageHeader, Detail, DS.Tables(0))
    End Sub

End Class
