' Fills a DevExpress report from data that the CloudRMServisi2 service returns for FazID, using
' the global auto-login credentials. Any service error or exception shows a message and returns
' early, which leaves the header and data unset. Otherwise the constructor labels the amount
' columns, fills the footer through FixedResursi, builds the header and binds the first returned
' table.
Imports DevExpress.XtraReports.UI

Public Class RMObracunCarinskihDadzbinaReport

    Public Sub New(ByVal FazID As Integer, ByVal Broj As String, ByVal Datum As Date)

        ' This call is required by the designer.
        InitializeComponent()
        Dim ds As DataSet = New DataSet("Izvjestaji1")

        Dim serviss As CloudRMServisi2.CloudRMServisi2Client = New CloudRMServisi2.CloudRMServisi2Client
        serviss.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        serviss.ClientCredentials.UserName.Password = gAutoLoginPassword
        serviss.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Dim LastError As String = String.Empty
        Try
            ds = serviss.Report_UCD_ObracunCarineKodFakture(gFirmaGUID, FazID, LastError)
            ' The client is closed before LastError is checked, while the exception paths call
            ' Abort, since a faulted channel cannot be closed cleanly.
            serviss.Close()
            If Not String.IsNullOrEmpty(LastError) Then
                WarningMessage(LastError)
                Exit Sub
            End If
        Catch ex1 As Net.WebException
            serviss.Abort()
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex2 As Exception
            serviss.Abort()
            GlobalServiceMessage("RMObracunCarinskihDadzbinaReport", ex2.ToString)
            Exit Sub
        End Try

        If ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
            lblIznosKM.Text = "Iznos " + GetFirma.DomVal
            ' The currency label comes from the first row only, and both labels keep their
            ' designer text when no rows come back.
            lblIznosEUR.Text = "Iznos " + NullToPrazno(ds.Tables(0).Rows(0)("RMZ_VALUTA"))
        End If

        FixedResursi()

        Dim zaglavlje As String = ""
        zaglavlje += GetFirma.FirmaIme & vbNewLine
        zaglavlje += GetFirma.GradIme & vbNewLine & vbNewLine
        zaglavlje = String.Format("{0}BROJ: {1}{2}", zaglavlje, Broj, vbNewLine)
        zaglavlje = String.Format("{0}DATUM: {1}", zaglavlje, FormatDateTime(Datum, DateFormat.ShortDate))
        lblFirma.Text = zaglavlje

        If ds.Tables.Count > 0 Then
            RmIzvjestaji1.Tables.Clear()
            ' The table is copied because a DataTable can belong to only one DataSet.
            RmIzvjestaji1.Tables.Add(ds.Tables(0).Copy)
        End If

    End Sub


    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright

        ' The user line is the first name, the surname's initial and a period, with the current
        ' date and time appended when the firm enables dates on documents.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
