' Builds the monthly time-sheet report in its constructor from the first table of SolreRel's
' TimeSheet result, laying out the columns from that table and binding the report to it.
Imports System.ServiceModel

''' <summary>
''' Evidencija radnog vremena za mjesec, godinu i dio obracuna (SolreRel TimeSheet); vrijeme je
''' radno vrijeme koje se ispisuje u naslovu (npr. 09:00-17:30).
''' </summary>
Public Class PLEvidencijaReport

    ''' <summary>
    ''' Vrijeme defaults to empty, which leaves the parentheses out of the subtitle; it is never
    ''' sent to the service.
    ''' </summary>
    Public Sub New(ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Dio As Integer, Optional ByVal Vrijeme As String = "")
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
            ds = clPlateClnt.TimeSheet(gFirmaGUID, Mjesec, Godina, Dio, gLanguage, sMessage)
            clPlateClnt.Close()
        Catch ex As Exception
            GlobalServiceMessage("PLEvidencijaReport", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        ' Runs after the Finally, so the hourglass is off before the warning shows; if the call
        ' threw, ds stays Nothing and the check below exits after the titles are set.
        If Not String.IsNullOrWhiteSpace(sMessage) Then WarningMessage(sMessage)

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtSubTitle.Text = Mjesec & "." & Godina & " / " & Dio & If(Vrijeme = "", "", " (" & Vrijeme & ")")
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        GKIzvjestajReport.PostaviKolone(PageHeader, Detail, ds.Tables(0), 650)
        Me.DataSource = ds.Tables(0)
    End Sub

End Class
