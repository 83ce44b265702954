' Builds a DevExpress report of nalozi from data fetched over the CloudRM WCF service. The
' constructor requests the data, copies the RobnoTablica table into the report's RmIzvjestaji1
' dataset, and then fills the firm and user text and the localized captions from LR. VS chooses
' the title and warehouse label. The bPageBreak flag is set by XrPageBreak1 and read by the page
' header, so the header is skipped on the first page and on the page after each break.
Imports DevExpress.XtraPrinting
Imports System.ServiceModel

Public Class RMNalogReport
    ''' <summary>
    ''' Starts True, so the first page header is also skipped.
    ''' </summary>
    Protected bPageBreak As Boolean = True

    Public Sub New(ByVal VS As Short, ByVal NizNaloga As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Dim DSI As New DataSet("Izvjestaji1")
        ' The client gets the global auto-login credentials and an endpoint resolved at run time
        ' before any call is made.
        Dim CloudRMClient As New CloudRM.CloudRMClient()
        CloudRMClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudRMClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudRMClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim sError As String = ""
        Try
            DSI = CloudRMClient.Report_Nalozi(gFirmaGUID, gLanguage, NizNaloga, sError)
            ' Closed before the error check, so the channel is released on both paths.
            CloudRMClient.Close()
            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
                Return
            End If
        Catch ex As Exception
            ' Abort rather than Close, because Close on a faulted channel can throw again.
            CloudRMClient.Abort()
            GlobalServiceMessage("RMNalogReport", ex.ToString)
            Return
        End Try

        RmIzvjestaji1.Tables.Clear()
        ' The table is copied because a DataTable cannot be added while it still belongs to DSI.
        RmIzvjestaji1.Tables.Add(DSI.Tables("RobnoTablica").Copy)
        DSI.Dispose()

        FixedResursi()

        ' VS 1 and 3 share label resource 1040 and differ only in the title. Any other value
        ' leaves the title and labels at their designer defaults.
        Select Case VS
            Case 1
                txtTitle.Text = LR(1587).ToUpper & " - " & LR(73).ToUpper
                lblSkladiste.Text = LR(1040).Substring(0, 3)
                lblSkladiste2.Text = LR(1040).Substring(0, 3)
            Case 2
                txtTitle.Text = LR(1587).ToUpper & " - " & LR(86).ToUpper
                lblSkladiste.Text = LR(1041).Substring(0, 3)
                lblSkladiste2.Text = LR(1041).Substring(0, 3)
            Case 3
                txtTitle.Text = LR(1587).ToUpper & " - " & LR(88).ToUpper
                lblSkladiste.Text = LR(1040).Substring(0, 3)
                lblSkladiste2.Text = LR(1040).Substring(0, 3)
        End Select

        lblVrstaDokumenta.Text = LR(938)
        lblDok.Text = LR(451)
        lblDatDok.Text = LR(445)
        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(336)
        lblUlaz.Text = LR(209).ToUpper
        lblIzlaz.Text = LR(56).ToUpper
        lblNV.Text = LR(741)
        lblMPV.Text = LR(1210)

        lblNV2.Text = LR(741)
        lblMPV2.Text = LR(1210)

        lblUkupno.Text = LR(557)
        lblSveUkupno.Text = LR(2717)

        lblVrstaDokumenta2.Text = LR(938)
        lblDok2.Text = LR(451)
        lblDatDok2.Text = LR(445)
        lblSifra2.Text = LR(181)
        lblNaziv2.Text = LR(336)
        lblUlaz2.Text = LR(209).ToUpper
        lblIzlaz2.Text = LR(56).ToUpper
        lblNVP2.Text = LR(741)
        lblMPVP2.Text = LR(1210)
        lblNV22.Text = LR(741)
        lblMPV22.Text = LR(1210)
    End Sub

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma().FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            ' Adds the current time only when the firm enables dates on documents.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If

    End Sub


    Private Sub XrPageBreak1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrPageBreak1.AfterPrint
        bPageBreak = True
    End Sub

    Private Sub PageHeader_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PageHeader.BeforePrint
        If bPageBreak Then
            bPageBreak = False
            ' Cancelling clears the flag, so only one header per break is suppressed.
            e.Cancel = True
        End If
    End Sub

End Class
