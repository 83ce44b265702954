' Builds a printable transfer document whose data comes from the CloudRMServisi service. The whole
' build runs in the constructor: the document is fetched into a local DataSet, the catalogue
' column can be switched to barcodes, the items table is copied into the report's bound dataset,
' and then the company, user and translated header labels are filled in.
Imports DevExpress.XtraReports.UI
Partial Public Class RMPrijenosniceReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Ispis prijenosnice (RMZ_ID, RMZ_OTAC_ID) sa stavkama sortiranim po mySort, kroz PRI_PrintIzvjestaje kao
    ''' RMPrijenosnicaKalkReport. Kad je isBarKod postavljen, kataloska kolona nosi barkod stavke.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal RMZ_OTAC_ID As Integer, ByVal mySort As String, ByVal Vrsta As Short, Optional ByVal isBarKod As Short = 0)
        MyBase.New()
        Me.InitializeComponent()

        Dim ds As New DataSet("Izvjestaji1")

        Dim SQLServ As New CloudRMServisi.CloudRMServisiClient()
        Dim error_status As String = String.Empty

        SQLServ.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        SQLServ.ClientCredentials.UserName.Password = gAutoLoginPassword
        SQLServ.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim pom, myKey As String
        myKey = ""
        ' The sort order is sent encrypted, with myKey placed in front of the cipher text.
        pom = EncryptString(mySort, myKey)
        pom = myKey & pom
        Try
            ' Vrsta fills the same argument slot that RMPrijenosnicaKalkReport uses for pod_VD.
            error_status = SQLServ.PRI_PrintIzvjestaje(gFirmaGUID, RMZ_ID, RMZ_OTAC_ID, pom, Vrsta, ds)
            If Not String.IsNullOrEmpty(error_status) Then
                WarningMessage(error_status)
            End If

            SQLServ.Close()
        Catch ex As Exception
            GlobalServiceMessage("RMPrijenosniceReport", ex.ToString)
            ' On a failed call, the report keeps only its designer defaults. No data, user line or
            ' translated labels are applied.
            Exit Sub
        End Try

        ' Any non-zero isBarKod turns on the swap. A barcode entered on the line wins, and only
        ' empty lines fall back to the article's first own barcode, written into ART_KATBR so the
        ' catalogue column prints it.
        If isBarKod <> 0 Then
            Dim FirmaArtBarkodovi As classArtikalBarkodovi
            Dim BarPR As String = ""
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                BarPR = NullToPrazno(ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD"))
                If BarPR = "" Then
                    FirmaArtBarkodovi = New classArtikalBarkodovi(ds.Tables(0).Rows(i).Item("RMS_SIFRA"))
                    ds.Tables(0).Rows(i).Item("ART_KATBR") = FirmaArtBarkodovi.DajPrviBarKod_LINQ()
                    FirmaArtBarkodovi.Dispose()
                Else
                    ds.Tables(0).Rows(i).Item("ART_KATBR") = BarPR
                End If
            Next
            ds.AcceptChanges()
        End If

        RmIzvjestaji1.Tables.Clear()
        ' The table is looked up by name, and a copy is added because ds is disposed on the next
        ' line.
        RmIzvjestaji1.Tables.Add(ds.Tables("Prijenosnice").Copy)
        ds.Dispose()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        lblBroj.Text = LR(369)
        lblDatum.Text = LR(261)
        lblSaSkladista.Text = LR(2107)
        lblNaSkladiste.Text = LR(2108)
        lblRBr.Text = LR(481)
        lblSifra.Text = LR(181)
        lblKataloski.Text = LR(340)
        lblNaziv.Text = LR(336) & " (" & LR(338) & ") " & LR(200)
        lblKolicina.Text = LR(929)

    End Sub

End Class
