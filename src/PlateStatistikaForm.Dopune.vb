' Handlers of PlateStatistikaForm's buttons and tabs, written after the pivot statistics of the shifts
' (RMUpitnaPivotSmjene): each tab has its pivot, its saved-definition lookup and its print link.
Imports LineWin.CloudCommon

Partial Public Class PlateStatistikaForm

    ''' <summary>The pivots of the four tabs, in tab order (Kadrovska, Osnovice, Dodaci, Obustave).</summary>
    Private Function Pivoti() As DevExpress.XtraPivotGrid.PivotGridControl()
        Return {PivotGrid, PivotOsnovice, PivotDodaci, PivotObustave}
    End Function

    ''' <summary>The saved-definition lookups of the four tabs, as PopulateLookupIzvjestaja fills them.</summary>
    Private Function Izvjestaji() As DevExpress.XtraEditors.LookUpEdit()
        Return {LookUpKadrovska, LookUpOsnovice, LookUpDodaci, LookUpObustave}
    End Function

    Private Function KlijentCommon() As CloudCommonClient
        Dim cs As New CloudCommonClient
        cs.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cs.ClientCredentials.UserName.Password = gAutoLoginPassword
        cs.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudCommon"))
        Return cs
    End Function

    ''' <summary>
    ''' The data of a tab's statistic (SolreRel Statistika_Kadrovska, _Osnovice, _Dodaci, _Obustave:
    ''' the packed data set, unpacked by UnZip_MS_HDD) into its pivot, once.
    ''' </summary>
    Private Sub UcitajPodatke(ByVal Tab As Integer)
        If Tab < 0 OrElse Tab > 3 OrElse Pivoti()(Tab).DataSource IsNot Nothing Then Exit Sub
        Dim sl As New SolreRel.SolreRelClient
        sl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        sl.ClientCredentials.UserName.Password = gAutoLoginPassword
        sl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim poruka As String = ""
        Try
            Dim podaci() As Byte
            Select Case Tab
                Case 0 : podaci = sl.Statistika_Kadrovska(gFirmaGUID, poruka)
                Case 1 : podaci = sl.Statistika_Osnovice(gFirmaGUID, poruka)
                Case 2 : podaci = sl.Statistika_Dodaci(gFirmaGUID, poruka)
                Case Else : podaci = sl.Statistika_Obustave(gFirmaGUID, poruka)
            End Select
            sl.Close()
            If poruka <> "" Then
                GlobalServiceMessage("PlateStatistikaForm-UcitajPodatke", poruka)
                Exit Sub
            End If
            Dim ds As DataSet = UnZip_MS_HDD(New IO.MemoryStream(podaci))
            If ds.Tables.Count > 0 Then Pivoti()(Tab).DataSource = ds.Tables(0)
        Catch ex As Exception
            sl.Abort()
            GlobalServiceMessage("PlateStatistikaForm-UcitajPodatke", ex.ToString)
        End Try
    End Sub

    ''' <summary>Saves the tab's pivot layout as the chosen definition, or under a new name when none is chosen (STA_ID 0).</summary>
    Private Sub SnimiDefiniciju(ByVal Tab As Integer)
        Dim lookup As DevExpress.XtraEditors.LookUpEdit = Izvjestaji()(Tab)
        Dim naziv As String = ""
        Dim staId As Integer = 0
        If lookup.EditValue Is Nothing OrElse CInt(lookup.EditValue) = 0 Then
            naziv = InputBox("Unesite naziv novog izvještaja?", "lorneTra EDI")
        Else
            naziv = lookup.Text
            staId = CInt(lookup.EditValue)
        End If
        If naziv = "" Then Exit Sub
        Dim ms As New IO.MemoryStream
        Pivoti()(Tab).SaveLayoutToStream(ms)
        Dim cs As CloudCommonClient = KlijentCommon()
        Try
            cs.Statistika_Snimi(gFirmaGUID, staId, naziv, 0, CShort(Tab + 1), ms.ToArray())
            cs.Close()
            OKMessage("Snimljeno!")
        Catch ex As Exception
            cs.Abort()
            GlobalServiceMessage("PlateStatistikaForm-Snimi", ex.ToString)
        End Try
    End Sub

    ''' <summary>Puts the chosen saved definition's layout on the tab's pivot.</summary>
    Private Sub UcitajDefiniciju(ByVal Tab As Integer)
        Dim lookup As DevExpress.XtraEditors.LookUpEdit = Izvjestaji()(Tab)
        If lookup.EditValue Is Nothing OrElse CInt(lookup.EditValue) = 0 Then
            WarningMessage("Odaberite izvještaj!")
            Exit Sub
        End If
        Dim cs As CloudCommonClient = KlijentCommon()
        Try
            Dim radio As Short
            Dim podaci() As Byte = cs.Statistika_Load(gFirmaGUID, CInt(lookup.EditValue), radio)
            cs.Close()
            Pivoti()(Tab).ForceInitialize()
            Pivoti()(Tab).RestoreLayoutFromStream(New IO.MemoryStream(podaci))
        Catch ex As Exception
            cs.Abort()
            GlobalServiceMessage("PlateStatistikaForm-Ucitaj", ex.ToString)
        End Try
    End Sub

    ''' <summary>Deletes the chosen saved definition after the question.</summary>
    Private Sub BrisiDefiniciju(ByVal Tab As Integer)
        Dim lookup As DevExpress.XtraEditors.LookUpEdit = Izvjestaji()(Tab)
        If lookup.EditValue Is Nothing OrElse CInt(lookup.EditValue) = 0 Then
            WarningMessage("Odaberite izvještaj koji želite obrisati!")
            Exit Sub
        End If
        ShowYesNo("Da li želite obrisati odabranu definiciju izvještaja?", "", "lorneTra EDI", False)
        If gYesNo = 0 Then Exit Sub
        Dim cs As CloudCommonClient = KlijentCommon()
        Try
            cs.Statistika_BrisiDefiniciju(gFirmaGUID, CInt(lookup.EditValue))
            cs.Close()
            OKMessage("Obrisano!")
        Catch ex As Exception
            cs.Abort()
            GlobalServiceMessage("PlateStatistikaForm-BrisiDefiniciju", ex.ToString)
        End Try
    End Sub

    ''' <summary>The tab's pivot as a CSV file (";" separated, raw values, UTF-8).</summary>
    Private Sub IzvozCSV(ByVal Tab As Integer)
        SFD.DefaultExt = ".csv"
        SFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If SFD.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim csv As New DevExpress.XtraPrinting.CsvExportOptions()
        csv.Separator = ";"
        csv.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
        csv.Encoding = System.Text.Encoding.UTF8
        Pivoti()(Tab).ExportToCsv(SFD.FileName, csv)
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        UcitajPodatke(XtraTabControl1.SelectedTabPageIndex)
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi1.Click, btnSnimi2.Click
        SnimiDefiniciju(If(sender Is btnSnimi1, 0, 1))
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj1.Click, btnUcitaj2.Click, btnUcitaj3.Click
        UcitajDefiniciju(Array.IndexOf(New Object() {btnUcitaj1, btnUcitaj2, btnUcitaj3}, sender))
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi1.Click, btnBrisi2.Click, btnBrisi3.Click
        BrisiDefiniciju(Array.IndexOf(New Object() {btnBrisi1, btnBrisi2, btnBrisi3}, sender))
    End Sub

    Private Sub btnCSV_Click(sender As Object, e As EventArgs) Handles btnCSV1.Click, btnCSV2.Click
        IzvozCSV(If(sender Is btnCSV1, 0, 1))
    End Sub

    ''' <summary>The pivot of the open tab (its PrintableComponent link; the header comes from CreateReportHeaderArea).</summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim linkovi() As DevExpress.XtraPrinting.PrintableComponentLink = {PrintableComponent1, PrintableComponent2, PrintableComponent3, PrintableComponent4}
        PrintajLink(linkovi(XtraTabControl1.SelectedTabPageIndex), LookAndFeel)
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Close()
    End Sub

End Class
