' Builds a barcode transfer-document report. The constructor asks the CloudRMServisi service for a
' dataset and takes its "Prijenosnice" table, optionally replacing the MPC columns with the VPC
' ones. It then copies that table into the report's data source and fills every caption through LR
' lookups. The client's credentials and endpoint come from globals and are set before the call;
' FixedResursi adds the company and user details.
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRMServisi
Imports System.ServiceModel

Public Class RMPrijenosnicaBarKodReport
    Inherits DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' When VS2 is 2, the MPC values from the service are kept. Any other value replaces them with
    ''' the VPC values and relabels the price columns.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal RMZ_OTAC_ID As Integer, ByVal mySort As String, ByVal Vrsta As Byte, ByVal VS2 As Short)

        'This call is required by the Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        'VS2 'ukljucen samo radnicki nalog
        'VS2 = 2 iskljucen radnicki nalog
        Dim ds As DataSet
        ds = New DataSet("Izvjestaji1")
        Dim CloudRMServisClient = New CloudRMServisiClient
        Dim ErrorMsg As String = String.Empty
        CloudRMServisClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudRMServisClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudRMServisClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim Sort As String
        Dim s As String = String.Empty
        ' EncryptString fills s through its second argument, and s is put in front of the
        ' encrypted text before it is sent as the sort argument.
        Sort = EncryptString(mySort, s)
        Sort = s + Sort

        Try
            ' A non-empty message is only shown as a warning; the report is still built from
            ' whatever ds holds.
            ErrorMsg = CloudRMServisClient.PRI_PrintIzvjestaje(gFirmaGUID, RMZ_ID, RMZ_OTAC_ID, Sort, 0, ds)
            If Not String.IsNullOrEmpty(ErrorMsg) Then
                WarningMessage(ErrorMsg)
            End If
            CloudRMServisClient.Close()
        Catch ex As Exception
            ' On an exception the channel is aborted instead of closed and the constructor returns
            ' early, so no data or captions are set.
            CloudRMServisClient.Abort()
            GlobalServiceMessage("RMPrijenosnicaKalkReport", ex.ToString)
            Exit Sub
        End Try
        's ovim se ponistava gornje naredjeno i vraca se ova vrijednost dnosno MPC
        If VS2 <> 2 Then
            For i As Integer = 0 To ds.Tables("Prijenosnice").Rows.Count - 1
                ' A row with NaSkladVPC of 10.00 ends up showing 10.00 in the MPC column.
                ds.Tables("Prijenosnice").Rows(i)("NaSkladMPC") = ds.Tables("Prijenosnice").Rows(i)("NaSkladVPC")
                ds.Tables("Prijenosnice").Rows(i)("RMS_ULAZMPV") = ds.Tables("Prijenosnice").Rows(i)("RMS_ULAZVPV")

            Next i
            ' AcceptChanges makes the overwritten values the row's current originals before the
            ' table is copied.
            ds.Tables("Prijenosnice").AcceptChanges()
        End If

        RmIzvjestaji1.Tables.Clear()
        ' A DataTable can belong to only one DataSet, so a copy is added before ds is disposed.
        RmIzvjestaji1.Tables.Add(ds.Tables("Prijenosnice").Copy)
        ds.Dispose()
        FixedResursi()
        lblAdresa.Text = GetFirma.Adresa + " JIB:" + GetFirma.JIB + ", PIB: " + GetFirma.PIB
        lblGrad.Text = GetFirma.ZIP + "-" + GetFirma.GradIme
        lblBroj.Text = LR(369, -1)
        lblDatum.Text = LR(261, -1)
        lblSaSkladista.Text = LR(2107, -1)
        lblNaSkladiste.Text = LR(2108, -1)
        lblRBr.Text = LR(481, -1)
        lblNaziv.Text = LR(181, -1) + "-" + LR(336, -1) + " (" + LR(338, -1) + ") " + LR(200, -1)
        lblKolicina.Text = LR(929, -1)
        lblPorez.Text = LR(1970, -1)
        lblMPC.Text = LR(1998, -1)
        lblBarKod.Text = LR(339, -1)
        lblRBRP.Text = LR(481, -1)
        lblNazivP.Text = LR(181, -1) + "-" + LR(336, -1) + " (" + LR(338, -1) + ") " + LR(200, -1)
        lblKolicinaP.Text = LR(929, -1)
        lblPorezP.Text = LR(1970, -1)
        lblMPCP.Text = LR(1998, -1)
        lblBarkodP.Text = LR(339, -1)
        lblKreirao.Text = "(" + LR(1226, -1).ToLower + ")"
        lblPredao.Text = LR(916, -1)
        lblPrimio.Text = LR(917, -1)
        'Ucitati postavku zaokruzivanja prikaza kolicina 'gK'
        fldKolicina.DataBindings.Item(0).FormatString = "{0:n" & gK & "}"
        txtTitle.Text = LR(1250, -1).ToUpper + "/" + LR(1307, -1).ToUpper

        If VS2 <> 2 Then
            lblMPC.Text = LR(1995, -1)
            lblMPCP.Text = LR(1995, -1) 'VPC Sa banka +

            'Ucitati postavku zaokruzivanja prikaza VPC  'gZ
            fldMPC.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"
        End If


    End Sub

    ''' <summary>
    ''' The user line shows the first name and the surname's first letter plus a dot, with the
    ''' current date and time appended only when the company's DatumNaDokumentima is set.
    ''' </summary>
    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma().FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString

        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If

    End Sub

End Class
