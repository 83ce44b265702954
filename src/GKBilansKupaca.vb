' Builds a customer/supplier balance report by fetching a DataSet from the CloudGK service for the
' current firm and date range, then filling localized labels and the data source. A service error
' string or exception stops the constructor early, before any labels or data are set. When the top
' or saldo option is on, rows are presorted descending into a new table. Otherwise they are copied
' as returned.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting



Public Class GKBilansKupaca

    Public Sub New(ByVal OdDat As Date, ByVal DoDat As Date, isPuniPromet As Boolean, TipPartnera As Short, isTop10 As Integer, Optional isSortSaldo As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim cloudSC As New LineWin.CloudGK.CloudGKClient()
        cloudSC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudSC.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint and credentials must be set before the first service call.
        cloudSC.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim SCGUID As String = String.Empty

        Dim ds As New DataSet
        Dim dt As New DataTable

        Try
            ' SCGUID is empty before the call. A non-empty value afterwards is shown as a warning,
            ' and the report is left without data.
            ds = cloudSC.BilansKupacaReport(gFirmaGUID, OdDat, DoDat, isPuniPromet, TipPartnera, SCGUID)
            cloudSC.Close()

            If SCGUID <> "" Then
                WarningMessage(SCGUID)
                Return
            End If
        Catch ex As Net.WebException
            ' Abort rather than Close, since Close on a faulted channel can itself throw.
            cloudSC.Abort()
            GlobalServiceMessage("BilansKupacaDob-0", ex.ToString)
            Return
        Catch exp As Exception
            cloudSC.Abort()
            WarningMessage(SCGUID & "-->" & exp.ToString)
            Return
        End Try
        ' TipPartnera 152 picks one title and, below, the D2 sort column. Any other value uses P2.
        If TipPartnera = 152 Then
            txtTitle.Text = LR(3294, -1)
        Else
            txtTitle.Text = LR(3306, -1)
        End If
        If isTop10 = 1 Then
            txtTitle.Text = txtTitle.Text & " (Top)"
        End If
        lblPocetnoStanje.Text = LR(617, -1) 'Pocetno stanje
        txtSubTitle.Text = LR(608, -1) & ":" & OdDat & "  " & LR(609, -1) & ":" & DoDat 'od -> do
        lblKrajnjeStanje.Text = LR(619, -1) 'Završno stanje
        lblValuta.Text = ""
        txtMojaFirma.Text = GetFirma.FirmaIme
        lblTekuciPeriod.Text = LR(618, -1) 'Promet u periodu
        lblKonto.Text = LR(495, -1) 'Konto
        lblNaziv.Text = LR(336, -1) 'Naziv
        lblD1.Text = LR(453, -1) 'dugovni
        lblP1.Text = LR(454, -1) 'potrazni
        lblS1.Text = LR(485, -1) 'saldo
        lblD2.Text = LR(453, -1)
        lblP2.Text = LR(454, -1)
        lblS2.Text = LR(485, -1)
        lblD3.Text = LR(453, -1)
        lblP3.Text = LR(454, -1)
        lblS3.Text = LR(485, -1)
        lblUkupno.Text = LR(557, -1) 'Ukupno
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". " & Now 'imeprezime
        Else
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". "
        End If

        ' isSortSaldo overwrites the earlier sort. For example, with isTop10=1, isSortSaldo=True
        ' and TipPartnera=152, the result is "S2 DESC". The detail band's sort fields are cleared
        ' so the view order is kept.
        If isTop10 = 1 OrElse isSortSaldo Then
            Dim view As DataView = New DataView(ds.Tables(0).Copy)
            Detail.SortFields.Clear()
            If TipPartnera = 152 Then
                view.Sort = "D2 DESC"
            Else
                view.Sort = "P2 DESC"
            End If
            If isSortSaldo Then
                view.Sort = "S2 DESC"
            End If
            dt = view.ToTable
            view.Dispose()
            dt.AcceptChanges()

        Else
            dt = ds.Tables(0).Copy
        End If

        ' Clearing first leaves only the new table in the report's data source.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(dt)
        ds.Dispose()
        dt.Dispose()
    End Sub

End Class
