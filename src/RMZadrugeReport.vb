' Report for one cooperative document, chosen by ZagID and direction. The constructor fetches the
' data, shows the ID as the title, binds the first returned table and lets KoloneLabele build
' header and detail labels from its columns. An error, a warning or an empty result leaves the
' report unbound.
Imports System.ServiceModel

''' <summary>
''' Dokument zaduzenja/razduzenja zadruge ZagID (Report_Zadruge); isUlaz je vrsta prometa (ulaz ili izlaz).
''' Kolone izvjestaja su kolone tabele koju servis vrati.
''' </summary>
Public Class RMZadrugeReport

    Public Sub New(ByVal ZagID As Integer, ByVal isUlaz As Boolean)
        InitializeComponent()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = CStr(ZagID)

        Dim DS As DataSet = Nothing
        Dim sMessage As String = ""
        Dim CloudClient As New CloudRM.CloudRMClient
        CloudClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Try
            DS = CloudClient.Report_Zadruge(gFirmaGUID, gLanguage, ZagID, isUlaz, sMessage)
            CloudClient.Close()
        Catch ex As Exception
            GlobalServiceMessage("RMZadrugeReport", ex.ToString)
            Exit Sub
        End Try
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If DS Is Nothing OrElse DS.Tables.Count = 0 Then Exit Sub

        Me.DataSource = DS
        ' The data member is the first table's own name, so the report works whatever name the
        ' service gives it.
        Me.DataMember = DS.Tables(0).TableName
        KoloneLabele(Me, PageHeader, Detail, DS.Tables(0))
    End Sub

End Class
