' Builds a printable report whose rows and columns come from a DataSet that the CloudGK service
' returns as bytes. The constructor picks the service call from Vrsta, sets the titles, and turns
' the bytes into a DataSet with ProcitajDS. GKIzvjestajReport.PostaviKolone then lays out the
' header and detail bands for that table before the report is bound to it.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Stampa naloga glavne knjige (Vrsta 1) ili stalnih sredstava (5) iz niza "'VN-NALOG-GODINA'"
''' (CloudGK GK_SS_NaloziReport_Byte), i pocetnog stanja za godinu: -1 glavna knjiga, -5 stalna
''' sredstva (GK_SS_PocStanje_Byte), -2 po obracunskim jedinicama (GK_SS_PocStanje_Byte_ObrJed).
''' </summary>
Public Class GKNaloziReport

    Public Sub New(ByVal Nalozi As String, ByVal Vrsta As Integer)
        MyBase.New()
        InitializeComponent()

        Dim bajti As Byte() = Nothing
        Dim sMessage As String = String.Empty
        SetHourGlass(True)
        Dim Proxy As New CloudGK.CloudGKClient()
        Proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        Proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            Select Case Vrsta
                Case -1, -5
                    ' Negating Vrsta turns -1 and -5 into the positive 1 or 5 that the opening
                    ' balance call receives.
                    bajti = Proxy.GK_SS_PocStanje_Byte(gFirmaGUID, Nalozi, CShort(-Vrsta), sMessage)
                Case -2
                    ' This variant always receives a fixed 1 as its type.
                    bajti = Proxy.GK_SS_PocStanje_Byte_ObrJed(gFirmaGUID, Nalozi, 1, sMessage)
                Case Else
                    bajti = Proxy.GK_SS_NaloziReport_Byte(gFirmaGUID, Nalozi, CShort(Vrsta), sMessage)
            End Select
            Proxy.Close()
        Catch ex As Exception
            GlobalServiceMessage("GKNaloziReport", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        ' The message is shown after the hourglass is reset, and the report is still built from
        ' whatever bytes arrived.
        If Not String.IsNullOrWhiteSpace(sMessage) Then WarningMessage(sMessage)

        txtMojaFirma.Text = GetFirma.FirmaIme
        If Vrsta < 0 Then
            txtTitle.Text = "Pocetno stanje"
            txtSubTitle.Text = Nalozi
        Else
            txtTitle.Text = If(Vrsta = 5, "Nalozi stalnih sredstava", "Nalozi glavne knjige")
            ' Quotes are stripped from the order list for the subtitle, while the opening balance
            ' subtitle shows Nalozi unchanged.
            txtSubTitle.Text = Nalozi.Replace("'", "")
        End If
        Dim ds As DataSet = ProcitajDS(bajti)
        ' Without data the report keeps its titles but gets no columns or rows.
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        GKIzvjestajReport.PostaviKolone(PageHeader, Detail, ds.Tables(0), 650)
        Me.DataSource = ds.Tables(0)
    End Sub

    ''' <summary>A DataSet from the service's bytes: a zip archive (PK) as the program zips it, else DataSet XML.</summary>
    Friend Shared Function ProcitajDS(ByVal bajti As Byte()) As DataSet
        If bajti Is Nothing OrElse bajti.Length = 0 Then Return Nothing
        Using ms As New System.IO.MemoryStream(bajti)
            If bajti.Length > 1 AndAlso bajti(0) = &H50 AndAlso bajti(1) = &H4B Then Return UnZip_MS_HDD(ms)
            Dim ds As New DataSet
            ds.ReadXml(ms)
            Return ds
        End Using
    End Function

End Class
