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

    ''' <summary>
    ''' The data of a tab's statistic (SolreRel Statistika_Kadrovska, _Osnovice, _Dodaci, _Obustave:
    ''' the packed data set, unpacked by UnZip_MS_HDD) into its pivot, once.
    ''' </summary>
    Private Sub UcitajPodatke(ByVal Tab As Integer)
        If Tab < 0 OrElse Tab > 3 OrElse Pivoti()(Tab).DataSource IsNot Nothing Then Exit Sub
        Dim podaci() As Byte = Nothing
        If Not Pozovi(Prijavi(New SolreRel.SolreRelClient, "SolreRel"), Function(sl)
                                                                           Dim poruka As String = ""
                                                                           Select Case Tab
                                                                               Case 0 : podaci = sl.Statistika_Kadrovska(gFirmaGUID, poruka)
                                                                               Case 1 : podaci = sl.Statistika_Osnovice(gFirmaGUID, poruka)
                                                                               Case 2 : podaci = sl.Statistika_Dodaci(gFirmaGUID, poruka)
                                                                               Case Else : podaci = sl.Statistika_Obustave(gFirmaGUID, poruka)
                                                                           End Select
                                                                           Return poruka
                                                                       End Function, "PlateStatistikaForm-UcitajPodatke") Then Exit Sub
        Dim ds As DataSet = UnZip_MS_HDD(New IO.MemoryStream(podaci))
        If ds.Tables.Count > 0 Then Pivoti()(Tab).DataSource = ds.Tables(0)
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
        If Pozovi(Prijavi(New CloudCommonClient, "CloudCommon"), Function(cs)
                                                                     staId = cs.Statistika_Snimi(gFirmaGUID, staId, naziv, 0, CShort(Tab + 1), ms.ToArray())
                                                                     Return ""
                                                                 End Function, "PlateStatistikaForm-Snimi") Then
            OKMessage("Snimljeno!")
            ' A new definition is listed and chosen, so saving again keeps it under its id.
            Dim lista = TryCast(lookup.Properties.DataSource, DataView)
            If lista IsNot Nothing AndAlso lista.Table.Select("STA_ID = " & staId).Length = 0 Then
                Dim red = lista.Table.NewRow() : red("STA_ID") = staId : red("STA_NAZIV") = naziv : lista.Table.Rows.Add(red)
            End If
            lookup.EditValue = staId
        End If
    End Sub

    ''' <summary>Puts the chosen saved definition's layout on the tab's pivot.</summary>
    Private Sub UcitajDefiniciju(ByVal Tab As Integer)
        Dim lookup As DevExpress.XtraEditors.LookUpEdit = Izvjestaji()(Tab)
        If lookup.EditValue Is Nothing OrElse CInt(lookup.EditValue) = 0 Then
            WarningMessage("Odaberite izvještaj!")
            Exit Sub
        End If
        Dim podaci() As Byte = Nothing
        If Not Pozovi(Prijavi(New CloudCommonClient, "CloudCommon"), Function(cs)
                                                                         Dim radio As Short
                                                                         podaci = cs.Statistika_Load(gFirmaGUID, CInt(lookup.EditValue), radio)
                                                                         Return ""
                                                                     End Function, "PlateStatistikaForm-Ucitaj") Then Exit Sub
        Pivoti()(Tab).ForceInitialize()
        Pivoti()(Tab).RestoreLayoutFromStream(New IO.MemoryStream(podaci))
    End Sub

    ''' <summary>Deletes the chosen saved definition after the question.</summary>
    Private Sub BrisiDefiniciju(ByVal Tab As Integer)
        Dim lookup As DevExpress.XtraEditors.LookUpEdit = Izvjestaji()(Tab)
        If lookup.EditValue Is Nothing OrElse CInt(lookup.EditValue) = 0 Then
            WarningMessage("Odaberite izvještaj koji želite obrisati!")
            Exit Sub
        End If
        ShowYesNo("Da li želite obrisati odabranu definiciju izvještaja?", "", "lorneTra EDI", False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        If Pozovi(Prijavi(New CloudCommonClient, "CloudCommon"), Function(cs) cs.Statistika_BrisiDefiniciju(gFirmaGUID, CInt(lookup.EditValue)), "PlateStatistikaForm-BrisiDefiniciju") Then
            OKMessage("Obrisano!")
            ' The deleted definition leaves the list.
            Dim lista = TryCast(lookup.Properties.DataSource, DataView)
            If lista IsNot Nothing Then
                For Each red In lista.Table.Select("STA_ID = " & CInt(lookup.EditValue))
                    red.Delete()
                Next
            End If
            lookup.EditValue = 0
        End If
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

    ''' <summary>The title-bar help button opens the chapter of the payroll statistics (Place - Izvjestaji - Statistika, 160203).</summary>
    Private Sub PlateStatistikaForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(PoglavljeHelpa.Place_Izvjestaji_Statistika)
        e.Cancel = True
    End Sub

End Class
