Public Class PLObustave

    Sub New(ByVal ReportName As String,
            ByVal PLZID As Integer,
            ByVal MJESEC As Short,
            ByVal GODINA As Short,
            ByVal ENTITET As Short,
            ByVal DIO As Integer,
            ByVal ObrJed As String, ByVal Sinteticki As Boolean)


        InitializeComponent()

        Dim ErrorStr As String = String.Empty

        lblRBR.Text = "RBr"


        Dim ReportDataSet As New DataSet("PlateDataSet1")
        Dim ws As New SolreRel.SolreRelClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            ' A non-empty ErrorStr after the call stops construction before any labels or data are
            ' set.
            ReportDataSet = ws.Obustave_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, ENTITET, ObrJed, ErrorStr)
            ws.Close()
            If Not String.IsNullOrEmpty(ErrorStr) Then
                WarningMessage(ErrorStr)

                Exit Sub
            End If
        Catch exWeb As System.Net.WebException
            ' Abort rather than Close, because closing a WCF client after a failed call can itself
            ' throw.
            ws.Abort()
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("PLObustave", ex.ToString)
            Exit Sub
        End Try

        'set report title
        txtTitle.Text = LR(835, -1)

        If PLZID <> -1 Then
            ' The subtitle shows MJESEC minus 800, so 805 displays as 5; DIO is appended only when
            ' PLZID is not -1.
            txtSubTitle.Text = CStr(GODINA) & " - " & CStr(MJESEC - 800) & " (" & DIO & ")"
        Else
            txtSubTitle.Text = CStr(GODINA) & " - " & CStr(MJESEC - 800)

        End If
        '************************************************************************************************
        lblIme.Text = LR(359, -1)
        lblJMBG.Text = "JMBG"
        lblOpis.Text = LR(337, -1)

        lblPozivNaBroj.Text = LR(699, -1)
        lblIznosRate.Text = LR(1900, -1)

        txtOvlasteniLice.Text = LR(2238, -1) & ":"
        '************************************************************************************************
        FixedResursi()
        '***************
        PlateDataSet1.Tables.Clear()

        ' Copy is needed because a DataTable can belong to only one DataSet at a time.
        PlateDataSet1.Tables.Add(ReportDataSet.Tables(0).Copy)
        '***************

        If Sinteticki Then
            Detail.Visible = False
            GroupFooter1.Visible = False
        End If


    End Sub

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma().FirmaIme

        txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma().DatumNaDokumentima Then
            ' Left takes the first letter of the surname and returns an empty string if the
            ' surname is empty.
            txtUser.Text = GetUser().Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser().Prezime, 1) & ". " & CStr(Now)
        Else
            txtUser.Text = GetUser().Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser().Prezime, 1) & ". "
        End If
    End Sub

End Class
