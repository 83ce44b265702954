' Builds a document from data that the CloudRMServisi2 service returns for the given RMZID and
' otacID. The constructor logs in with the auto-login credentials, fetches a DataSet and returns
' early on service error text or an exception. On success it fills the company header and the user
' stamp, and builds the date and approval lines from the first row of table 0. It adds the
' contract and IM-5 lines from table 1 when that table exists. Last, it copies table 0 into
' DS_UCD1.
Imports DevExpress.XtraPrinting

Public Class UCD_Skart
    Public Sub New(RMZID As Integer, otacID As Integer)

        InitializeComponent()
        Dim DST As New DataSet("DS_UCD1")
        Dim RemoteServis As New CloudRMServisi2.CloudRMServisi2Client
        Dim ErrorText As String = ""

        RemoteServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RemoteServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        RemoteServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Try

            DST = RemoteServis.Report_UCD_Skart(gFirmaGUID, RMZID, otacID, ErrorText)
            RemoteServis.Close()

            ' A non-empty ErrorText stops construction after the warning, so every text field and
            ' DS_UCD1 stay unfilled.
            If Not (String.IsNullOrEmpty(ErrorText)) Then
                WarningMessage(ErrorText) : Exit Sub
            End If
        Catch ex As Exception
            ' Abort closes the channel without the graceful close that a faulted channel would
            ' refuse.
            RemoteServis.Abort()
            GlobalServiceMessage("UCD_Skart", ex.ToString())
            Exit Sub
        End Try

        FixedResursi()

        '-------BIRAM FIRMU
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtAdresa.Text = GetFirma.Adresa
        txtZipGrad.Text = GetFirma.ZIP & " " & GetFirma.GradIme
        txtID.Text = GetFirma.JIB

        txtGradDatum.Text = GetFirma.GradIme
        ' When table 0 has no rows, txtGradDatum shows only the city and the approval and contract
        ' lines stay blank.
        If DST.Tables(0).Rows.Count > 0 Then
            txtGradDatum.Text = GetFirma.GradIme & " " & DST.Tables(0).Rows(0).Item("DATDOK")

            txtskartOdobrenje.Text = "ŠKART PO ODOBRENJU: " & DST.Tables(0).Rows(0).Item("UG_BROJUGOVORA") & " OD " &
            FormatDateTime(DST.Tables(0).Rows(0).Item("UG_DATUMUGOVORA"), DateFormat.ShortDate)

            ' Checking Tables.Count first avoids an index error when the service returns a single
            ' table.
            If DST.Tables.Count > 1 AndAlso DST.Tables(1).Rows.Count > 0 Then
                txtSkartPoUgovoru.Text = "ŠKART PO UGOVORU BR: " & DST.Tables(1).Rows(0).Item("RMZ_DOKPRATECI")
                txtSkartIM.Text = "ŠKART PO IM-5: " & DST.Tables(1).Rows(0).Item("RMZ_PRIMALAC") & " od " &
                FormatDateTime(DST.Tables(1).Rows(0).Item("RMZ_DATDOK"), DateFormat.ShortDate)

            End If
        End If


        DS_UCD1.Tables.Clear()
        ' Copy is needed because a DataTable can belong to only one DataSet, and DST still owns
        ' the original.
        DS_UCD1.Tables.Add(DST.Tables(0).Copy)

    End Sub

    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        ' The current date and time are appended only when the company has DatumNaDokumentima set.
        If GetFirma.DatumNaDokumentima = True Then
            ' Only the first letter of Prezime is printed; an empty Prezime prints none.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
