' Prints accompanying documents and runs service actions for the calculation header focused in
' GVZag, with its items shown in GVSta. PrintajPopratneDokumente turns the item grid's column sort
' into an SQL ORDER BY string. It also runs an FEFO check through classServisiRM, then branches on
' the document kind to a report preview, a label dialog or a UCD form. RasporedZavisnihTroskovaF
' asks the service to distribute dependent costs and then reloads the items. The two
' KreiranjeKalkulacije methods open modal dialogs and hand them a callback that refreshes the item
' grid. All of these methods except the callback adapter stop early when no real header row is
' focused.
Imports LineWin
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm




#Region "Bind Dokumentacije"

    ''' <summary>
    ''' Vrsta selects the document. 0, 4, 10, 11, 41, 101 and 102 give receipt-list variants, 1
    ''' gives labels, 2, 3 and 5 give UCD reports, 6 opens the UCD overview and 42 gives the
    ''' return-to-supplier invoice. Any other value only computes the sort and FEFO state and shows
    ''' nothing.
    ''' </summary>
    Private Sub PrintajPopratneDokumente(ByVal Vrsta As Short)

        If Me.btnPrint.Enabled = False Then Exit Sub
        If Me.GVSta.RowCount = 0 Then Exit Sub
        If Me.GVZag.RowCount = 0 Then Exit Sub
        ' Both handle comparisons are evaluated because Or does not short-circuit. Either one
        ' alone ends the method, so the focused row must be a real data row.
        If Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

        Dim FazeID As String = ""
        ' The header id is kept as a string and converted with CInt wherever a report or form
        ' needs it.
        FazeID = Me.GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colRMZ_ID).ToString

        Dim Sort_ As String = ""
        Dim Sort_String As String = ""
        Dim SortOrder_ As String = ""
        Dim SortOrderString_ As String = ""

        ' provjera_FEFO starts True, and only FEFO tracking mode 4 can clear it. Online, any
        ' service reply other than "OK" is parsed into the message. Offline, mode 4 always fails
        ' with a fixed localized message. The flag only blocks Vrsta 4, 11, 41 and 42.
        Dim provjera_FEFO As Boolean = True
        Dim Poruka_FEFO As String = ""
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If GetFirma.PracenjeFEFO = 4 Then
                Dim status As String = classServisiRM.FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(CInt(GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colRMZ_ID)), 0, vrstaDokumenta)
                If status <> "OK" Then
                    Poruka_FEFO = ParsirajCloudOdgovor(status)
                    provjera_FEFO = False
                End If
            End If
        Else
            If GetFirma.PracenjeFEFO = 4 Then
                Poruka_FEFO = LR(3344, -1)
                provjera_FEFO = False
            End If
        End If

        ' Sort_String is passed to KreirajSort once for each sorted grid column, in sort priority
        ' order. Each grid field name maps to its table-qualified column.
        If Me.GVSta.SortedColumns.Count > 0 Then
            Dim i As Integer = 0
            For i = 0 To Me.GVSta.SortedColumns.Count - 1
                Sort_ = Me.GVSta.SortedColumns(i).FieldName
                SortOrder_ = Me.GVSta.SortedColumns(i).SortOrder.ToString
                ' SortOrder is compared by its enum name, so any value other than Ascending, None
                ' included, becomes DESC.
                If SortOrder_ = "Ascending" Then
                    SortOrderString_ = "ASC"
                Else
                    SortOrderString_ = "DESC"
                End If

                ' An empty or unmapped field name falls back to RMS_ID ASC and ignores the
                ' column's own direction. For example, a grid sorted by ART_NAZIV descending gives
                ' "dbo.tblArtikli.ART_NAZIV DESC".
                Select Case Sort_
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", Sort_String)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & SortOrderString_, Sort_String)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & SortOrderString_, Sort_String)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & SortOrderString_, Sort_String)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & SortOrderString_, Sort_String)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & SortOrderString_, Sort_String)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & SortOrderString_, Sort_String)

                    Case "RMS_ULAZ"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZ " & SortOrderString_, Sort_String)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & SortOrderString_, Sort_String)
                    Case "RMS_FC"
                        KreirajSort("dbo.tblRMSta.RMS_FC " & SortOrderString_, Sort_String)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & SortOrderString_, Sort_String)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & SortOrderString_, Sort_String)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & SortOrderString_, Sort_String)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & SortOrderString_, Sort_String)
                    Case "RMS_POPUSTPOS"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & SortOrderString_, Sort_String)
                    Case "RMS_POPUSTV"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & SortOrderString_, Sort_String)
                    Case "RMS_ULAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZNV " & SortOrderString_, Sort_String)
                    Case "RMS_ULAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZVPV " & SortOrderString_, Sort_String)
                    Case "RMS_ULAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZMPV " & SortOrderString_, Sort_String)
                    Case "ART_ZAMJENSKI"
                        KreirajSort("dbo.tblArtikli.ART_ZAMJENSKI " & SortOrderString_, Sort_String)
                    Case "ART_PROIZVID"
                        KreirajSort("dbo.tblArtikli.ART_PROIZVID " & SortOrderString_, Sort_String)
                    Case "RMS_DODATNIOPIS"
                        KreirajSort("dbo.tblRMSta.RMS_DODATNIOPIS " & SortOrderString_, Sort_String)
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", Sort_String)
                End Select

            Next
        Else
            ' With no sorted column, items print in RMS_ID order.
            Sort_String = "dbo.tblRMSta.RMS_ID ASC"
        End If

        Select Case Vrsta

            'Fakture | Ponuda
            Case 0, 4, 10, 11, 41, 101, 102

                ' Inside this group the FEFO result blocks only variants 11, 4 and 41. Variants 0,
                ' 10, 101 and 102 print even when the check failed.
                If Vrsta = 11 Or Vrsta = 4 Or Vrsta = 41 Then
                    If provjera_FEFO = False Then MyNotePad(Poruka_FEFO) : Exit Sub
                End If

                Dim Title As String
                Dim PrintStamp As Short = 0
                Dim Dupli As Short = 0
                Dim Kopija As Short = 0

                ' Variants 4 and 41 take resource 1929, the same title used for the return to
                ' supplier. All other variants in this group take resource 1220.
                If Vrsta = 0 Or Vrsta = 10 Or Vrsta = 11 Or Vrsta = 101 Or Vrsta = 102 Then
                    Title = LR(1220, -1)
                Else
                    Title = LR(1929, -1)
                End If

                ' PrintStamp is 1 for 41 and 10, 2 for 11, and 0 otherwise. Dupli is set only for
                ' 101 and Kopija only for 102. For example, Vrsta 11 gives title 1220, PrintStamp
                ' 2 and neither duplicate nor copy.
                If Vrsta = 41 Or Vrsta = 10 Then
                    PrintStamp = 1
                End If

                If Vrsta = 11 Then
                    PrintStamp = 2
                End If

                If Vrsta = 101 Then
                    Dupli = 1
                End If

                If Vrsta = 102 Then
                    Kopija = 1
                End If

                ' The report receives the header id, the title, the constant 4, the sort string
                ' built above, the document kind, the three print flags and the form's warehouse.
                Dim Izvjestaj As New RMPrijemniListReport(CInt(FazeID), Title, 4, Sort_String, vrstaDokumenta, PrintStamp, Dupli, Kopija, _Konto)

                Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(Izvjestaj)
                printTool.ShowRibbonPreview()
                ' BringToFront is called after ShowRibbonPreview so the preview window appears
                ' above this form.
                printTool.PreviewRibbonForm.BringToFront()

                Exit Sub

                'Uputnice
            Case 1
                ' The label dialog is modal, and the Using block disposes it once it closes.
                Using LabeleForm As New RMLabeleUpitnaForm
                    Dim NizSifri As String = ""
                    ' Codes are collected only while the item grid has an active filter, so the
                    ' dialog can restrict itself to the visible rows. For example, visible codes
                    ' A1 and B2 give "A1,B2". Without a filter NizSifri stays empty.
                    If Me.GVSta.ActiveFilter.Count > 0 Then
                        Dim ii As Integer = 0
                        For ii = 0 To Me.GVSta.RowCount - 1
                            If NizSifri = "" Then
                                NizSifri = CStr(Me.GVSta.GetRowCellValue(ii, Me.colRMS_SIFRA))
                            Else
                                NizSifri = NizSifri & "," & Me.GVSta.GetRowCellValue(ii, Me.colRMS_SIFRA)
                            End If
                        Next
                    End If

                    LabeleForm.mySort = Sort_String
                    LabeleForm.myTKM = Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_TKM)
                    LabeleForm.myFAZ = CInt(FazeID)
                    LabeleForm.myNizSifriZaFiltriranje = NizSifri
                    LabeleForm.myVS = VrstaSkladista
                    LabeleForm.mySklad = Me._Konto

                    LabeleForm.ShowDialog(Me)
                End Using

                'Ulazni list špedicija
            Case 2
                ' The UCD entry report takes the document number, document date, accompanying
                ' document and recipient from the focused header row, each converted with CStr.
                Dim Izvjestaj As New UCD_UlazSpedicijaReport(CInt(FazeID), CStr(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DOK)), CStr(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DATDOK)), CStr(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DOKPRATECI)), CStr(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_PRIMALAC)))

                Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(Izvjestaj)
                printTool.ShowRibbonPreview()
                printTool.PreviewRibbonForm.BringToFront()

                Exit Sub

                'Razdužni list
            Case 3
                Dim Izvjestaj As New UCD_RazduzniListReport(CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID)))

                Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(Izvjestaj)
                printTool.ShowRibbonPreview()
                printTool.PreviewRibbonForm.BringToFront()

                Exit Sub

                'Evidencija materijala
            Case 5
                Dim Izvjestaj As New UCD_EvidMaterijalaReport(CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID)))

                Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(Izvjestaj)
                printTool.ShowRibbonPreview()
                printTool.PreviewRibbonForm.BringToFront()
                Exit Sub

                'UCD pregled
            Case 6
                ' Unlike the label dialog, the UCD overview opens modeless as an MDI child of this
                ' form's parent, and control returns here at once.
                Dim UlazUCD As New KalkulacijaUCDPregledForm(2)
                UlazUCD.myZagID = CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID))
                UlazUCD.myBrojTransporta = CStr(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DOKPRATECI))
                UlazUCD.myDatumUvoza = CDate(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DATDOKPRATECI))
                UlazUCD.myUCD = CStr(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_PRIMALAC))
                UlazUCD.MdiParent = Me.MdiParent
                UlazUCD.Show()

                'Povrat dobavljaču
            Case 42
                ' A failed FEFO check blocks the return to supplier just as it blocks the receipt
                ' variants 4, 11 and 41.
                If provjera_FEFO = False Then MyNotePad(Poruka_FEFO) : Exit Sub

                ' The user's display preferences are passed to the invoice report as bit strings.
                ' The grid sort is ignored here, and items always print in RMS_ID order.
                Dim stampanjeDodatnogOpisa As String = CStr(GetUser.Memo)
                Dim stampanjeDodatnogOpisaUStavke As String = BooleanUBit(GetUser.PrikazDodatniOpis)
                Dim pStampaBarkodova As String = BooleanUBit(GetUser.PrintBarkodovi)
                Dim InfoPrikaz As String = BooleanUBit(GetUser.PrikazMasaZapreminaInfo)
                Dim serijskiB As String = BooleanUBit(GetUser.PrikazSerBrojevi)

                Dim prikazPorezInfoBit As String = BooleanUBit(GetUser.PrikazPorezInfo)

                Dim Izvjestaj As New RMFaktura(Nothing, False, "PovratDobavljacu", LR(1929, -1), CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID)), CStr(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DOK)), stampanjeDodatnogOpisa, pStampaBarkodova, "0", "0", InfoPrikaz, stampanjeDodatnogOpisaUStavke, serijskiB, "dbo.tblRMSta.RMS_ID ASC", "0", "0", 2, "0", prikazPorezInfoBit, "0", 0, "0", True, False)

                Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(Izvjestaj)
                printTool.ShowRibbonPreview()
                printTool.PreviewRibbonForm.BringToFront()

        End Select

    End Sub

    ''' <summary>
    ''' Runs only online and only for users with new/edit or new/edit/delete rights. The focused row
    ''' handle goes into myFazRowIndex and the header id into zagid, both form fields. The service
    ''' reply decides the outcome. An empty reply reloads the items. A reply starting with "ERROR:"
    ''' shows a warning without reloading. A reply starting with "PORUKA:" shows the text after the
    ''' 7-character prefix and then reloads. Any other reply changes nothing on screen.
    ''' </summary>
    Private Sub RasporedZavisnihTroskovaF()
        If gOnlineOffLine <> OnlineOffLine.OnLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub

        If trenutnoPravo <> PravaKorisnika.Novi_Izmjena And trenutnoPravo <> PravaKorisnika.Novi_Izmjena_Brisanje Then WarningMessage(LR(2169, -1)) : Exit Sub

        If Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
        If Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        myFazRowIndex = Me.GVZag.FocusedRowHandle

        ' The hourglass cursor stays on for the whole service call and the reload, and it is
        ' turned off only at the end.
        Call SetHourGlass(True)

        zagid = CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID))
        Dim poruka As String = ""
        poruka = classServisiRM.Kalkulacije_RasporedZavisnihTroskova(zagid, Me._Konto, Me.VrstaSkladista)
        If String.IsNullOrEmpty(poruka) = True Then
            PopulateGridStavke(CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID)))
        Else
            If poruka.StartsWith("ERROR:") = True Then
                WarningMessage(poruka)
            ElseIf poruka.StartsWith("PORUKA:") = True Then
                MyNotePad(poruka.Substring(7))
                PopulateGridStavke(CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID)))
            End If
        End If

        Call SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' The warehouse comes from the form when _Konto is nonzero, otherwise from the header row. If
    ''' it resolves to 0, the method stops. PostaviPravo sets trenutnoPravo for that warehouse, and
    ''' any right ranked below Dodavanje is refused.
    ''' </summary>
    Private Sub KreiranjeKalkulacijeIzNarudzbi()
        If gOnlineOffLine <> OnlineOffLine.OnLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub
        If Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
        If Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        Dim Sklad As Short = 0
        If Me._Konto = 0 Then
            Sklad = Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_SKLADISTE)
        Else
            Sklad = Me._Konto
        End If
        If Sklad = 0 Then Exit Sub

        PostaviPravo(Sklad)
        If Me.trenutnoPravo < PravaKorisnika.Dodavanje Then
            WarningMessage(LR(2179, -1))
            Exit Sub
        End If
        Dim RAzduzenje As System.Data.DataRow
        ' The partner is looked up by primary key in the cached partner table. PLU stays -1 when
        ' the partner is not in the cache.
        RAzduzenje = classPartneri.cachePartneri.Rows.Find(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_PARTNER))
        Dim PLU As Integer = -1
        If RAzduzenje IsNot Nothing Then PLU = CInt(RAzduzenje("P_PLUKASE"))

        Using UlazForm As New KalkulacijeServisiForm
            UlazForm.myVrstaDokumenta = Me.vrstaDokumenta
            UlazForm.myVrstaSkladista = Me.VrstaSkladista
            UlazForm.mySkladiste = Sklad
            UlazForm.myPartnerPLU = PLU
            UlazForm.myUZagID = CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID))
            UlazForm.myPosiljalac = "Kalkulacija"
            ' The dialog calls PopulateCallBack so this form can refresh after the calculation is
            ' created.
            UlazForm.SetPopulateRMCallBack = AddressOf PopulateCallBack
            UlazForm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Works like KreiranjeKalkulacijeIzNarudzbi but checks no rights here and hands the dialog the
    ''' header grid's data source.
    ''' </summary>
    Private Sub KreiranjeKalkulacijeIzPomocnih()
        If gOnlineOffLine <> OnlineOffLine.OnLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub
        If Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
        If Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

        Dim Sklad As Short = 0
        Dim UlazniZag As Integer = 0

        If Me._Konto = 0 Then
            Sklad = Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_SKLADISTE)
        Else
            Sklad = Me._Konto
        End If
        If Sklad = 0 Then Exit Sub

        ' A header id is passed only when the form is bound to one warehouse. Otherwise the dialog
        ' receives 0.
        If Me._Konto <> 0 Then UlazniZag = CInt(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID))

        Using UlazForm As New PomDokServis
            UlazForm.myVD = Me.vrstaDokumenta
            UlazForm.myVS = Me.VrstaSkladista
            UlazForm.mySklad = Sklad
            UlazForm.myCallBack = AddressOf PopulateCallbackPuni
            UlazForm.myZagID = UlazniZag
            UlazForm.myDT = Me.GCZag.DataSource
            UlazForm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Matches the callback signature PomDokServis expects and reloads the items of the header id
    ''' it receives.
    ''' </summary>
    Private Sub PopulateCallbackPuni(ZagID As Integer)
        PopulateGridStavke(ZagID)
    End Sub

#End Region

End Class
