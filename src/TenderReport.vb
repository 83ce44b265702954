' Builds a tender report whose constructor calls a web service with the global login, fetching
' data for one tender ID. It copies the returned DTTender table into the report's own dataset,
' then fills the footer and the localized labels and number formats. If the call fails, the proxy
' is aborted, the error goes to GlobalServiceMessage, and the report keeps its existing tables.
Imports DevExpress.XtraReports.UI

Public Class TenderReport

    Public Sub New(TenderID As Integer)

        InitializeComponent()

        Dim DS_IzvodStavka As New DataSet("DS_Reports1")
        Dim tService As New CloudRMServisi4.CloudRMServisi4Client
        With tService
            .ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            .ClientCredentials.UserName.Password = gAutoLoginPassword
            .Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        End With

        Try

            DS_IzvodStavka = tService.Tender_Report(gFirmaGUID, TenderID)

            ' The proxy is closed only after a successful call; on an exception the Catch aborts
            ' it instead.
            tService.Close()

            DS_Reports1.Tables.Clear()
            ' Copy is needed because a DataTable can belong to only one DataSet, and the earlier
            ' Clear avoids a duplicate table name.
            DS_Reports1.Tables.Add(DS_IzvodStavka.Tables("DTTender").Copy())

        Catch ex As Exception
            tService.Abort()
            GlobalServiceMessage("TenderReport", ex.ToString)
        End Try


        FixedResursi()

        With Me
            lblBroj.Text = LR(369, -1) & ":"
            lblDatum.Text = LR(261, -1) & ":"
            lblAneks.Text = LR(2340, -1) & ":"
            lblVrijediDo.Text = LR(528, -1) & ":"
            lblRbR.Text = "RBr."
            lblSifra.Text = LR(181, -1)
            lblNaziv.Text = LR(1118, -1)
            lblKol.Text = LR(929, -1)
            lblVPC.Text = LR(1215, -1)
            lblVPV.Text = LR(1308, -1)
            lblMPC.Text = LR(1216, -1)
            lblMPV.Text = LR(1308, -1)
            ' With gK = 2 the format becomes "{0:n2}", showing the quantity with two decimals and
            ' group separators.
            CType(.fldKol.DataBindings.Item(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gK & "}"
            CType(.fldVPC.DataBindings.Item(0), DevExpress.XtraReports.UI.XRBinding).FormatString = "{0:n" & gZ & "}"
        End With

    End Sub


    Private Sub FixedResursi()

        With Me
            .txtMojaFirma.Text = GetFirma.FirmaIme
            .txtCopyRight.Text = My.Application.Info.Copyright.ToString
            ' The user is shown as first name plus the surname's first letter, with the current
            ' time appended only when the firm's setting is on.
            If GetFirma.DatumNaDokumentima = True Then
                .txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
            Else
                .txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            End If

        End With
    End Sub


End Class
