' Builds a budget execution report. The constructor fetches a dataset from the CloudGK service,
' using the global auto-login credentials and the period, unit and ZAKK filters. If asked, it
' replaces account names with their second-language descriptions. It then loads the first table
' into the report's data source and fills the title, subtitle and column labels. A service message
' or any exception shows a warning and ends construction early, so the report gets no data or
' texts. FixniResursi fills the header and footer.
Imports DevExpress.XtraReports.UI
Public Class BudgetIzvrsenjeReport
    Public Sub New(ByVal OdDat As DateTime, ByVal DoDat As DateTime, ByVal isPoObrJed As Boolean, ByVal NizObrJed As String, _
                   ByVal NizObrJedOpisno As String, ByVal isBezZAKK As Boolean, ByVal isDrugiJezik As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        Dim ds As New DataSet("Izvjestaji")
        Dim msg As String = ""
        Dim cloudGk As New CloudGK.CloudGKClient

        cloudGk.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudGk.ClientCredentials.UserName.Password = gAutoLoginPassword

        ' The endpoint must be set before the service call below.
        cloudGk.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ds = cloudGk.BudgetIzvrsenjeReport(gFirmaGUID, OdDat, DoDat, isPoObrJed, NizObrJed, NizObrJedOpisno, isBezZAKK, msg)
            cloudGk.Close()

            ' A non-empty message from the service means no usable data, so the report stays
            ' unfilled.
            If msg <> "" Then
                WarningMessage(msg)
                Exit Sub
            End If

        Catch ex As System.Net.WebException
            ' Abort rather than Close, because the channel may be faulted after an exception.
            cloudGk.Abort()
            GlobalServiceMessage("BudgetIzvrsenjeReport", ex.ToString)
            Exit Sub
        Catch ex As System.Exception
            cloudGk.Abort()
            WarningMessage("BudgetIzvrsenjeReport-->" & ex.ToString)
            Exit Sub
        End Try

        'ako treba naziv na drugom jeziku

        If isDrugiJezik Then
            Dim i As Int32 = 0
            Dim drKonto As DataRow
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Find searches by the primary key of cacheKonta. Accounts missing from the cache
                ' keep the name sent by the service.
                drKonto = classKonta.cacheKonta.Rows.Find(ds.Tables(0).Rows(i)("KONTO"))
                If drKonto Is Nothing Then
                Else
                    ds.Tables(0).Rows(i)("NAZIV") = NullToPrazno(drKonto("K_OPISKONTA2"))
                End If
            Next
            ds.AcceptChanges()
        End If

        Izvjestaji1.Tables.Clear()
        ' A copy is needed because a DataTable can belong to only one DataSet, and ds is disposed
        ' next.
        Izvjestaji1.Tables.Add(ds.Tables(0).Copy)
        ds.Dispose()

        FixniResursi()

        txtTitle.Text = LR(3229)
        txtSubTitle.Text = LR(608) & ":" & OdDat & "  " & LR(609) & ":" & DoDat
        ' With no unit filter, the unit line stays blank.
        If isPoObrJed = False Then
            txtObrJed.Text = ""
        Else
            txtObrJed.Text = NizObrJedOpisno
        End If


        'fiksni label-i

        lblKonto.Text = LR(145)
        lblNazivKonta.Text = LR(146)
        lblBudzet.Text = LR(972)
        lblRezervacija.Text = LR(702)
        lblIzvrsenje.Text = LR(2926)
        lblRaspolozivo.Text = LR(2252)
        lblRazlika.Text = LR(1355)
        lblTekuci1.Text = LR(618)
        lblTekuci2.Text = LR(618)
        lblTekuci3.Text = LR(618)
        lblTekuci4.Text = LR(618)
        lblTekuci5.Text = LR(618)
        lblKumulativ1.Text = LR(2925)
        lblKumulativ2.Text = LR(2925)
        lblKumulativ3.Text = LR(2925)
        lblKumulativ4.Text = LR(2925)
        lblKumulativ5.Text = LR(2925)

    End Sub

    Private Sub FixniResursi()
        'print nasljov
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        ' The current date and time are appended only when the firm's DatumNaDokumentima flag is
        ' set.
        If GetFirma.DatumNaDokumentima Then
            ' An empty Prezime gives an empty initial.
            txtUser.Text = GetUser.Ime & " " & GetUser.Prezime.Substring(0, Math.Min(1, GetUser.Prezime.Length)) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & GetUser.Prezime.Substring(0, Math.Min(1, GetUser.Prezime.Length)) & ". "
        End If

    End Sub

End Class
