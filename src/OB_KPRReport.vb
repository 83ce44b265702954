' Builds a report by fetching one dataset from the CloudGK web service for the given year, month,
' date range and control flag, then filling header labels and binding the data. All the work runs
' in the constructor. The service call comes first, and its error text or exception message
' decides everything else: if either is set, the title shows that message and no header or data is
' filled. Otherwise Vlasnik fills the owner labels, the firm labels and period are set, and the
' first returned table is bound to DS_Reports1 as "KPR_DT".
Partial Public Class OB_KPRReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtGodina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtF2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtF1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtF3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtF6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtF5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtF4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DS_Reports1 As LineWin.DS_Reports
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel70 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel69 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel71 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel73 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel72 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel68 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel65 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel66 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblPeriod As DevExpress.XtraReports.UI.XRLabel

    Public Sub New(ByVal Godina As Integer, ByVal Kontrola As Boolean,
                   ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Passed to the service call and also set from any exception, so one non-empty check after
        ' the call covers both kinds of failure.
        Dim lGreska As String = String.Empty

        ' This empty dataset is replaced by the service result when the call succeeds.
        Dim dsPlata As New DataSet("PlateDataSet1")

        Dim portTypeSimpleService As New LineWin.CloudGK.CloudGKClient
        portTypeSimpleService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        portTypeSimpleService.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is set here, before the call, from Get_BL_Service_URI("CloudGK").
        portTypeSimpleService.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try

            dsPlata = portTypeSimpleService.Obrt_KPR(gFirmaGUID, Godina, Mjesec, Kontrola, OdDat, DoDat, lGreska)

        Catch ex As Exception
            lGreska = ex.Message
        Finally
            ' The client is closed, or aborted if faulted, whether or not the call succeeded.
            If portTypeSimpleService.State = ServiceModel.CommunicationState.Faulted Then
                portTypeSimpleService.Abort()
            Else
                portTypeSimpleService.Close()
            End If
        End Try

        ' On an error the header fields stay blank and DS_Reports1 keeps its designer tables.
        If lGreska <> "" Then
            txtTitle.Text = lGreska

            Return
        End If

        ' The year shown comes from the end date DoDat, not from the Godina argument.
        txtGodina.Text = Year(DoDat)

        Vlasnik()

        ' An empty JIB leaves the field blank rather than passing an empty string to Kockice.
        If GetFirma.JIB <> "" Then
            txtF4.Text = Kockice(GetFirma.JIB)
        Else
            txtF4.Text = ""
        End If

        txtF5.Text = GetFirma.FirmaIme
        txtF6.Text = GetFirma.Adresa + " " + GetFirma.GradIme

        ' When Kontrola is set, the localized text is appended in parentheses to the designer
        ' title.
        If Kontrola Then
            txtTitle.Text += " (" + LR(1692, -1) + ")"
        End If

        lblPeriod.Text = "Period:" + FormatDateTime(OdDat, DateFormat.ShortDate) + " - " + FormatDateTime(DoDat, DateFormat.ShortDate)

        ' Only the fetched table remains afterwards. A copy is added because a DataTable cannot
        ' belong to two DataSets at once.
        DS_Reports1.Tables.Clear()
        dsPlata.Tables(0).TableName = "KPR_DT"
        DS_Reports1.Tables.Add(dsPlata.Tables(0).Copy)
    End Sub

    ''' <summary>
    ''' Clears the three owner labels first, so a Nothing or empty result leaves them blank.
    ''' Otherwise it fills them from the first row only.
    ''' </summary>
    Private Sub Vlasnik()
        Dim tmpData As DataTable
        tmpData = classPartneri.GetVlasnikLinq()

        txtF1.Text = ""
        txtF2.Text = ""
        txtF3.Text = ""

        If Not tmpData Is Nothing AndAlso tmpData.Rows.Count > 0 Then
            ' NullToPrazno turns a null JIB into a blank, so Kockice only receives a non-empty
            ' value.
            If NullToPrazno(tmpData.Rows(0)("P_JIB")) = "" Then
                txtF1.Text = ""
            Else
                txtF1.Text = Kockice(tmpData.Rows(0)("P_JIB"))
            End If

            txtF2.Text = NullToPrazno(tmpData.Rows(0)("P_NAZIV"))
            txtF3.Text = NullToPrazno(tmpData.Rows(0)("P_ULICA")) + " " + NullToPrazno(tmpData.Rows(0)("G_GRADIME"))
        End If
    End Sub
End Class
