' Builds a printable report for the record whose ID is passed to the constructor. The constructor
' calls the CloudAlati service with the global login and company GUID, and copies the first
' returned table into PIzvjestaji1. It also fills the company header from GetFirma and, for the
' Croatian language setting, rewrites wording in several label captions. InitializeComponent must
' run first, because every later step writes to controls it creates.
Partial Public Class ALPutniInoReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents PIzvjestaji1 As LineWin.PIzvjestaji
    Friend WithEvents txtMojaFirmaGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMojaFirmaDrzava As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMojaFirmaAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlbl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlbl12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlbl11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlbl79 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel79 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel133 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel132 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel131 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel130 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel129 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel128 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel127 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel151 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel150 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel149 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel148 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel147 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel146 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel145 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel144 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel143 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel142 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel141 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel140 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel139 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel138 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel137 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel153 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel152 As DevExpress.XtraReports.UI.XRLabel

    Public Sub New(ID As String)

        InitializeComponent()

        Dim cloud As New LineWin.CloudAlati.CloudAlatiClient
        cloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim DS As New DataSet
        Dim errMsg As String = String.Empty
        Try
            DS = cloud.PutniIno_Print(gFirmaGUID, ID, errMsg)
            ' Close runs only after a successful call. The catch blocks use Abort instead, since
            ' Close on a faulted WCF channel can itself throw.
            cloud.Close()
            ' A non-empty errMsg is shown as a warning but does not stop the report, so the header
            ' and table steps still run with whatever DS came back.
            If errMsg <> "" Then
                WarningMessage(errMsg)
            End If
        Catch er As System.Net.WebException
            cloud.Abort()
            GlobalServiceMessage("ALPutniInoReport", er.ToString)
        Catch ex As Exception
            cloud.Abort()
            WarningMessage(errMsg & "-->" & ex.ToString)
        End Try

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtMojaFirmaAdresa.Text = GetFirma.Adresa
        txtMojaFirmaGrad.Text = GetFirma.GradIme
        txtMojaFirmaDrzava.Text = GetFirma.DrzavaIme

        PIzvjestaji1.Tables.Clear()
        ' After a failed call DS has no tables, so PIzvjestaji1 stays empty and the report shows
        ' only the header and static text.
        If DS.Tables.Count > 0 Then
            ' Copy is required because a DataTable can belong to only one DataSet, so adding
            ' DS.Tables(0) directly would throw. The copy also outlives DS.Dispose below.
            PIzvjestaji1.Tables.Add(DS.Tables(0).Copy)
        End If

        DS.Dispose()

        ' ToLower makes the check case-insensitive, so "Hrvatski" also matches. Each Replace
        ' changes a caption only if its exact phrase is present.
        If gLanguage.ToLower = "hrvatski" Then
            xrlbl1.Text = xrlbl1.Text.Replace("INOSTRANSTVO", "INOZEMSTVO")
            xrlbl11.Text = xrlbl11.Text.Replace("Prevozna", "Prijevozna")
            xrlbl12.Text = xrlbl12.Text.Replace("Tokom službenog puta obezbjeđeni su", "Tijekom službenog puta osigurani su")
            XrLabel79.Text = XrLabel79.Text.Replace("PREVOZNE", "PRIJEVOZNE")
            xrlbl79.Text = xrlbl79.Text.Replace("inostranstvo", "inozemstvo")

            XrLabel149.Text = XrLabel149.Text.Replace("Podnosilac", "Podnositelj")

        End If

    End Sub

End Class
