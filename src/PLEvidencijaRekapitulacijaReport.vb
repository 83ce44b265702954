' Builds the time-sheet recapitulation report in its constructor from the first table that
' SolreRel's TimeSheet_Rekap returns; that table shapes the columns and becomes the data source.
Imports System.ServiceModel

''' <summary>
''' Rekapitulacija evidencije radnog vremena za godinu, mjesec i dio obracuna, sinteticka ili
''' analiticka (SolreRel TimeSheet_Rekap); NazivMjeseca ide u naslov.
''' </summary>
Public Class PLEvidencijaRekapitulacijaReport

    Public Sub New(ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal NazivMjeseca As String, ByVal Sinteticki As Boolean)
        MyBase.New()
        InitializeComponent()

        Dim ds As DataSet = Nothing
        Dim sMessage As String = String.Empty
        SetHourGlass(True)
        Dim clPlateClnt = New SolreRel.SolreRelClient
        clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
        clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            ' The constructor takes Godina before Mjesec, but the service gets Mjesec first, so
            ' callers must pass the year as the first argument.
            ds = clPlateClnt.TimeSheet_Rekap(gFirmaGUID, Mjesec, Godina, Dio, gLanguage, Sinteticki, sMessage)
            clPlateClnt.Close()
        Catch ex As Exception
            GlobalServiceMessage("PLEvidencijaRekapitulacijaReport", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        If Not String.IsNullOrWhiteSpace(sMessage) Then WarningMessage(sMessage)

        txtMojaFirma.Text = GetFirma.FirmaIme
        ' The month is shown by the name the caller passes, not by its number; for example,
        ' NazivMjeseca Mart, Godina Y, Dio 1 and Sinteticki False give Mart Y / 1 - analiticki.
        txtSubTitle.Text = NazivMjeseca & " " & Godina & " / " & Dio & If(Sinteticki, " - sinteticki", " - analiticki")
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        GKIzvjestajReport.PostaviKolone(PageHeader, Detail, ds.Tables(0), 650)
        Me.DataSource = ds.Tables(0)
    End Sub

End Class
