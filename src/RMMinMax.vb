' Builds a DevExpress report of stock levels against minimum and maximum values for one warehouse.
' The constructor asks the CloudRM service for the data and copies its "RobnoTablica" table into
' the report's dataset. It then fills in localized titles, column labels and number formats, and
' FixedResursi adds the footer text. If the service returns a message or no table, the report is
' left unfilled.
Imports DevExpress.XtraReports.UI
Public Class RMMinMax


    ''' <summary>
    ''' Report -> stanje zaliha prema min max vrijednostima. 
    ''' </summary>
    Public Sub New(ByVal Skladiste As Int16, ByVal VS As Int16, ByVal WithDnevna As Boolean, ByVal Datum As DateTime)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim cDs As DataSet = New DataSet("Izvjestaji1")
        Dim ws As CloudRM.CloudRMClient = New CloudRM.CloudRMClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim cSgn As String = ""
        Dim Sif As New classSklad(Skladiste)
        Try
            ' cSgn is checked after the call. A non-empty value is shown as a warning and stops
            ' building the report.
            cDs = ws.Report_MinMax(gFirmaGUID, gLanguage, Skladiste, VS, WithDnevna, Datum, cSgn)
            ws.Close()
            If Not String.IsNullOrEmpty(cSgn) Then
                WarningMessage(cSgn)
                Sif.Dispose()
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("RMMinMaxReport", ex.ToString)
            ' Abort is used instead of Close because the channel may be faulted. cDs is still the
            ' empty DataSet created above, so the check below exits.
            ws.Abort()
        End Try
        If cDs Is Nothing OrElse cDs.Tables("RobnoTablica") Is Nothing Then
            Sif.Dispose()
            Exit Sub
        End If

        RmIzvjestaji1.Tables.Clear()
        ' The table is copied because a DataTable can belong to only one DataSet. This also lets
        ' cDs be disposed.
        RmIzvjestaji1.Tables.Add(cDs.Tables("RobnoTablica").Copy)
        cDs.Dispose()
        FixedResursi()
        Me.txtTitle.Text = LR(1386, -1).ToUpper
        ' VS 1 and 3 share label 1040, and 2 uses 1041. Any other value leaves the subtitle
        ' unchanged.
        Select Case VS
            Case 1
                Me.txtSubTitle.Text = LR(1040, -1) & ": " & Skladiste & " - " & Sif.NazivSkladista
            Case 2
                Me.txtSubTitle.Text = LR(1041, -1) & ": " & Skladiste & " - " & Sif.NazivSkladista
            Case 3
                Me.txtSubTitle.Text = LR(1040, -1) & ": " & Skladiste & " - " & Sif.NazivSkladista
        End Select
        Me.lblSifra.Text = LR(181, -1) 'šifra
        Me.lblKatBr.Text = LR(340, -1)
        Me.lblNaziv.Text = LR(336, -1) 'naziv artikla
        Me.lblMin.Text = LR(1082, -1)
        Me.lblMax.Text = LR(1083, -1)
        Me.lblStanje.Text = LR(921, -1)
        ' gK sets the decimal places. For example, gK = 2 gives "{0:n2}".
        Me.fldUlazMin.DataBindings(0).FormatString = "{0:n" & gK & "}"
        Me.fldIzlazMax.DataBindings(0).FormatString = "{0:n" & gK & "}"
        Me.fldFCStanje.DataBindings(0).FormatString = "{0:n" & gK & "}"
        Sif.Dispose()

    End Sub

    Private Sub FixedResursi()

        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright
        ' The current date and time are appended only when the firm setting asks for dates on
        ' documents.
        If GetFirma.DatumNaDokumentima Then
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
