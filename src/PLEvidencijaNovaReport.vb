' Builds the new time-sheet report in its constructor: TimeSheet_Novi on the SolreRel service
' returns a DataSet, and its first table both shapes the report columns and becomes the data
' source.
Imports System.ServiceModel

''' <summary>
''' Nova evidencija radnog vremena za mjesec, godinu i dio obracuna s radnim vremenom (SolreRel
''' TimeSheet_Novi); isIzvodjena 1 je izdvojena evidencija.
''' </summary>
Public Class PLEvidencijaNovaReport

    Public Sub New(ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Dio As Integer, ByVal Vrijeme As String, ByVal isIzvodjena As Short)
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
            ds = clPlateClnt.TimeSheet_Novi(gFirmaGUID, Mjesec, Godina, Dio, gLanguage, Vrijeme, sMessage)
            clPlateClnt.Close()
        Catch ex As Exception
            GlobalServiceMessage("PLEvidencijaNovaReport", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        ' Runs after the Finally, so the hourglass is already off when the warning appears; a
        ' warning does not stop the report from being built.
        If Not String.IsNullOrWhiteSpace(sMessage) Then WarningMessage(sMessage)

        txtMojaFirma.Text = GetFirma.FirmaIme
        ' Vrijeme is shown in parentheses only when it is not empty; for example, Mjesec 3, Godina
        ' Y, Dio 2, Vrijeme 08-16 and isIzvodjena 1 give 3.Y / 2 (08-16) - izdvojena.
        txtSubTitle.Text = Mjesec & "." & Godina & " / " & Dio & If(Vrijeme = "", "", " (" & Vrijeme & ")") & If(isIzvodjena = 1, " - izdvojena", "")
        ' The title fields are set before this exit, so a failed call or an empty result still
        ' prints a titled but empty report.
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        GKIzvjestajReport.PostaviKolone(PageHeader, Detail, ds.Tables(0), 650)
        Me.DataSource = ds.Tables(0)
    End Sub

End Class
