' Printaj, in the FaktureForm partial class, prints the document focused in the header grid GVZag,
' using the item rows bound to GVSta/GCSta. It runs its guard checks in a fixed order: the print
' button and row count, a confirmation for zero-value item rows, the FEFO check chosen by the
' firm's PracenjeFEFO setting, and, when online, a comparison of the on-screen item count with
' KontrolaPrinta. It then turns the grid's sort columns into a sort string of qualified table
' columns, and the current user's display options into "0"/"1" string flags. Finally
' SvegaUIzobilju and the one-letter Slovo choose the output: a fiscal print through
' FakturePrintForm, one or two direct copies of RMFakturaJUR or RMFaktura sent through
' ReportPrintTool, or a non-modal print form. It reads and writes form-level state:
' vrstaDokumenta, DirektPrintSaFiskalnim, printDS, frPrint and zapamtiSortZaDirektPrint.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports LineWin.modPomocneFunkcije
Imports System.Math
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports System.Threading

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Printanje"
    ''' <summary>
    ''' isDirect is handed unchanged to whichever FakturePrintForm is created. SvegaUIzobilju
    ''' chooses between the RMFakturaJUR report set (True) and the RMFaktura set (False). Slovo
    ''' chooses the variant within that set: "F" fiscal, "P", "N", "B", "1" or "2". Any other letter
    ''' in the False branch opens the print form, and in the True branch it does nothing.
    ''' </summary>
    Private Sub Printaj(
                   ByVal isDirect As Boolean,
                   ByVal SvegaUIzobilju As Boolean,
                   ByVal Slovo As String)
        Dim RMID As Integer
        Dim Naslov As String
        Dim DefOperater As String
        Dim DefDok As String
        Dim PrintBarkodovi As String
        Dim PrikazPrimaoca As String
        Dim PrikazRokInfo As String
        Dim PrikazMasaZapreminaInfo As String
        Dim PrikazDodatneNapomene As String
        Dim PrikazSerBrojeva As String
        Dim SortBy As String
        Dim SrtSmjer, SortKolona As String
        Dim SortirajPoGrupama As String
        Dim PrintPotpisOvlastene As String
        Dim PrikazPopustInfo As String
        Dim provjera As Decimal


        ' Printing is allowed only when the print button is enabled and the item grid has at least
        ' one row, so a disabled or empty document returns silently.
        If btnPrint.Enabled = False OrElse GVSta.RowCount = 0 Then
            Exit Sub
        End If

        ' Applies only to the three invoice types. The check is per row, so three zero-value rows
        ' can raise three prompts. Answering No at any of them aborts the print, and answering Yes
        ' to every one of them lets it continue.
        If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture OrElse vrstaDokumenta = VrsteDokumenata.ProizvodneFakture OrElse vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Then
            For k As Integer = 0 To GVSta.RowCount - 1
                If GVSta.GetRowCellValue(k, colRMS_IZLAZMPV) = 0 Then
                    Dim Message As MsgBoxResult = MsgBox(LR(3381), MsgBoxStyle.YesNo, LR(20))
                    If Message = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
            Next
        End If

        ' The FEFO check with PracenjeFEFO = 1 runs only when myPRIKAZ is 0, and it uses the
        ' focused header's document date.
        If (vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture) AndAlso GetFirma.PracenjeFEFO = 1 AndAlso myPRIKAZ = 0 Then
            Dim FEFO As String = ""
            FEFO = Union_FEFO_Parcijalno(CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)))
            ' The item grid is reloaded from the database after the FEFO call, whether or not that
            ' call returned a message, so the rows on screen reflect anything the check may have
            ' changed.
            PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
            ' A non-empty result from the FEFO function means a problem was found. Its text is
            ' shown after the "FEFO_Fakture:" prefix, and printing stops.
            If FEFO <> "" Then
                Call WarningMessage("FEFO_Fakture:" + FEFO)
                Exit Sub
            End If
        End If

        ' This is the second FEFO mode (PracenjeFEFO = 3). It follows the same pattern of
        ' checking, reloading the grid and then aborting on a non-empty message, but calls
        ' Fakture_FEFO3.
        If (vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture) AndAlso GetFirma.PracenjeFEFO = 3 AndAlso myPRIKAZ = 0 Then
            Dim FEFO As String = ""
            FEFO = Fakture_FEFO3(CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)))
            PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
            If FEFO <> "" Then
                Call WarningMessage("FEFO3_Fakture:" + FEFO)
                Exit Sub
            End If
        End If

        ' The default title comes from the firm's invoice-text resource number. Lines further down
        ' may replace it with the pro-forma text or with LR(2104).
        Naslov = LR(CInt(GetFirma.FakturaText))
        ' For invoice types, Slovo "F" marks a fiscal print with DirektPrintSaFiskalnim = 1. For
        ' every other document type, "F" is downgraded to "P" and the pro-forma title is used.
        ' This means the "F" cases below are reached only for the three invoice types.
        If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture OrElse
                vrstaDokumenta = VrsteDokumenata.ProizvodneFakture OrElse
                vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
            If Slovo = "F" Then
                DirektPrintSaFiskalnim = 1
            Else
                DirektPrintSaFiskalnim = 0
            End If
        Else
            If Slovo = "F" Then
                Slovo = "P"
            End If
            DirektPrintSaFiskalnim = 0
            Naslov = LR(CInt(GetFirma.PredracunText))
        End If

        ' RMID is the ID of the focused header row. It is used for every report, for the print
        ' form and for the callback that locates the row again.
        RMID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID).ToString

        ' This consistency check runs only in online mode. If the number of rows in the grid's
        ' bound DataTable differs from the count returned by KontrolaPrinta for this document, the
        ' grid is reloaded and printing stops, so the user must review the document and print
        ' again.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim cntStavki As Decimal = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString)
            Dim cntStavki2 As Integer = CType(GCSta.DataSource, DataTable).Rows.Count
            If classRMZag.KontrolaPrinta(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), provjera) <> cntStavki2 Then
                Call WarningMessage("Stavke na ekranu se razlikuju od stavki koje su zapisane u bazu!" & vbCrLf & "Ponovo prekontrolišite dokument prije printanja.")
                PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
                Exit Sub
            End If
        End If

        ' Each column the user sorted by in the item grid becomes a qualified table column
        ' followed by ASC or DESC, and is passed together with SortBy to KreirajSort. With no
        ' sorted columns, the order falls back to the item ID.
        SortBy = ""
        SortKolona = ""
        SrtSmjer = ""
        If GVSta.SortedColumns.Count > 0 Then
            For i As Integer = 0 To GVSta.SortedColumns.Count - 1
                SortKolona = GVSta.SortedColumns(i).FieldName
                ' SortOrder.ToString gives the enum name. Only "Ascending" maps to ASC, and any
                ' other name, including "Descending", becomes DESC.
                SrtSmjer = GVSta.SortedColumns(i).SortOrder.ToString

                If SrtSmjer = "Ascending" Then
                    SrtSmjer = "ASC"
                Else
                    SrtSmjer = "DESC"
                End If

                ' Grid field names are mapped to their source tables, tblRMSta, tblArtikli or
                ' tblArtGrupe. For example, a grid sorted by ART_NAZIV descending yields
                ' "dbo.tblArtikli.ART_NAZIV DESC". An empty or unlisted field name falls back to
                ' "dbo.tblRMSta.RMS_ID ASC" and ignores the requested direction.
                Select Case SortKolona
                    Case ""
                        Call KreirajSort("dbo.tblRMSta.RMS_ID ASC", SortBy)
                    Case "RMS_SIFRA"
                        Call KreirajSort("dbo.tblArtikli.ART_SIFRA " + SrtSmjer, SortBy)
                    Case "ART_KATBR"
                        Call KreirajSort("dbo.tblArtikli.ART_KATBR " + SrtSmjer, SortBy)
                    Case "ART_NAZIV"
                        Call KreirajSort("dbo.tblArtikli.ART_NAZIV " + SrtSmjer, SortBy)
                    Case "ART_JM"
                        Call KreirajSort("dbo.tblArtikli.ART_JM " + SrtSmjer, SortBy)
                    Case "ART_GRUPA"
                        Call KreirajSort("dbo.tblArtikli.ART_GRUPA " + SrtSmjer, SortBy)
                    Case "AGP_NAZIV"
                        Call KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " + SrtSmjer, SortBy)
                    Case "RMS_IZLAZ"
                        Call KreirajSort("dbo.tblRMSta.RMS_IZLAZ " + SrtSmjer, SortBy)
                    Case "RMS_NC"
                        Call KreirajSort("dbo.tblRMSta.RMS_NC " + SrtSmjer, SortBy)
                    Case "RMS_MARZA"
                        Call KreirajSort("dbo.tblRMSta.RMS_MARZA " + SrtSmjer, SortBy)
                    Case "RMS_VPC"
                        Call KreirajSort("dbo.tblRMSta.RMS_VPC " + SrtSmjer, SortBy)
                    Case "RMS_MPC"
                        Call KreirajSort("dbo.tblRMSta.RMS_MPC " + SrtSmjer, SortBy)
                    Case "RMS_POPUSTPOS"
                        Call KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " + SrtSmjer, SortBy)
                    Case "RMS_POPUSTV"
                        Call KreirajSort("dbo.tblRMSta.RMS_POPUSTV " + SrtSmjer, SortBy)
                    Case "RMS_IZLAZVPV"
                        Call KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " + SrtSmjer, SortBy)
                    Case "RMS_IZLAZMPV"
                        Call KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " + SrtSmjer, SortBy)
                    Case "ART_ZAMJENSKI"
                        Call KreirajSort("dbo.tblArtikli.ART_ZAMJENSKI " + SrtSmjer, SortBy)
                    Case "ART_PROIZVID"
                        Call KreirajSort("dbo.tblArtikli.ART_PROIZVID " + SrtSmjer, SortBy)
                    Case Else
                        Call KreirajSort("dbo.tblRMSta.RMS_ID ASC", SortBy)
                End Select
            Next
        Else
            SortBy = "dbo.tblRMSta.RMS_ID ASC"
        End If
        ' All report options are strings, and "0" means the option is off. The user settings below
        ' switch individual flags to "1".
        DefDok = "0"
        DefOperater = GetUser().Memo
        ' This value is replaced further down by "2" or "0", depending on the same user setting.
        PrintBarkodovi = GetUser().PrintBarkodovi
        PrikazPrimaoca = "0"
        PrikazRokInfo = "0"
        PrikazMasaZapreminaInfo = "0"
        PrikazDodatneNapomene = "0"
        PrikazSerBrojeva = "0"
        SortirajPoGrupama = "0"
        PrintPotpisOvlastene = "0"
        PrikazPopustInfo = "0"


        If GetUser().PrikazPrimaoca = True Then
            PrikazPrimaoca = "1"
        End If
        If GetUser().PrikazRokInfo = True Then
            PrikazRokInfo = "1"
        End If

        If GetUser().PrikazMasaZapreminaInfo = True Then
            PrikazMasaZapreminaInfo = "1"
        End If

        If GetUser().PrikazDodatniOpis = True Then
            PrikazDodatneNapomene = "1"
        End If

        If GetUser().PrikazSerBrojevi = True Then
            PrikazSerBrojeva = "1"
        End If

        If GetUser().PrintPoGrupama = True Then
            SortirajPoGrupama = "1"
        End If

        If GetUser().PrikazPopustInfo = True Then
            PrikazPopustInfo = "1"
        End If

        If GetUser().PrintBarkodovi = True Then
            PrintBarkodovi = "2"
        Else
            PrintBarkodovi = "0"
        End If

        ' Offline mode builds the print dataset for this document in advance. Online mode clears
        ' printDS, so the reports receive Nothing as their dataset.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            PripremiPrintDS(CType(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID).ToString, Integer))
        Else
            printDS = Nothing
        End If

        ' The True branch uses the RMFakturaJUR report set. There, "P" also prints RMOtpremnica
        ' when gOnlineOffLine is above zero, and "B" prints with the authorised-signature flag set
        ' to "2" and the discount info turned off.
        If SvegaUIzobilju Then
            Select Case Slovo
                Case "F"
                    ' If the focused document already has a BF value, the user is asked before a
                    ' fiscal print is repeated. Answering No jumps to IzDirektPrinta and ends the
                    ' method without printing.
                    If Not String.IsNullOrEmpty(NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_BF))) Then
                        ShowYesNo(LR(1788), LR(1789), LR(20), False)
                        If gYesNo = ENUM_YES_NO.NO Then
                            GoTo IzDirektPrinta
                        End If
                    End If

                    ' The sort string is stored on the form so that later direct prints from the
                    ' fiscal flow use the same order.
                    zapamtiSortZaDirektPrint = SortBy

                    ' frPrint is a form-level field, not a local, so the instance created here
                    ' stays reachable after Printaj returns. BFCallback is the handler it calls
                    ' back through, and Fiskalizacija(True) starts the fiscal process directly,
                    ' without showing this form.
                    frPrint = New FakturePrintForm
                    frPrint.myFazID = RMID
                    frPrint.mySklad = _Konto
                    frPrint.MySortBy = SortBy
                    frPrint.myVD = vrstaDokumenta
                    frPrint.myVS = VrstaSkladista
                    frPrint.myIsFaktureUsluga = False
                    frPrint.myPodVD = CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String)
                    frPrint.myBrojRacuna = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String)
                    frPrint.myDatumRacuna = CType(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), Date)
                    frPrint.myBF = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_BF))
                    frPrint.myRF = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_RF))
                    frPrint.myPartner = CType(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), String)
                    ' The print form receives the grid's DataTable object itself, along with the
                    ' NP data loaded for this document ID.
                    frPrint.myDTStavke = CType(GCSta.DataSource, DataTable)
                    frPrint.myDTNP = classRMZag.Faktura_NP_Direkt(RMID)
                    frPrint.SetBFCallback = AddressOf BFCallback
                    frPrint.myIsDirect = isDirect
                    frPrint.Fiskalizacija(True)

                Case "P"
                    ' Here ReportPrintTool is created with False as its second argument and sends
                    ' the report with Print() without opening a preview. In the "P" case of this
                    ' branch the report is followed by an RMOtpremnica print.
                    Dim rpt As New RMFakturaJUR(
                        printDS,
                        False,
                        CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String),
                        Naslov,
                        RMID,
                        DefDok,
                        DefOperater,
                        PrintBarkodovi,
                        PrikazPrimaoca,
                        PrikazRokInfo,
                        PrikazMasaZapreminaInfo,
                        PrikazDodatneNapomene,
                        PrikazSerBrojeva,
                        SortBy,
                        SortirajPoGrupama,
                        PrintPotpisOvlastene,
                        GetUser().DefOznaka,
                        PrikazPopustInfo,
                        "0")
                    Dim Report As ReportPrintTool
                    Report = New ReportPrintTool(rpt, False)
                    Report.Print()

                    ' The delivery note is printed only when the numeric value of gOnlineOffLine
                    ' is above zero, and it reuses the same sort string and display flags as the
                    ' invoice.
                    If gOnlineOffLine > 0 Then
                        Dim rptOt As New RMOtpremnica(LR(2028), RMID, PrikazDodatneNapomene, PrikazMasaZapreminaInfo, PrikazRokInfo, SortBy, DefOperater, PrikazPrimaoca, False, False)
                        Report = New ReportPrintTool(rptOt, False)
                        Report.Print()
                    End If

                ' "N" prints a single RMFakturaJUR copy with the flags exactly as computed above.
                ' It differs from "P" only in that no delivery note follows.
                Case "N"
                    Dim rpt As New RMFakturaJUR(
                        printDS,
                        False,
                        CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String),
                        Naslov,
                        RMID,
                        DefDok,
                        DefOperater,
                        PrintBarkodovi,
                        PrikazPrimaoca,
                        PrikazRokInfo,
                        PrikazMasaZapreminaInfo,
                        PrikazDodatneNapomene,
                        PrikazSerBrojeva,
                        SortBy,
                        SortirajPoGrupama,
                        PrintPotpisOvlastene,
                        GetUser().DefOznaka,
                        PrikazPopustInfo,
                        "0")
                    Dim Report As ReportPrintTool
                    Report = New ReportPrintTool(rpt, False)
                    Report.Print()


                Case "B"
                    ' "B" changes the two flags only for this print, with the signature option set
                    ' to "2" and the discount info forced to "0", before building the same
                    ' RMFakturaJUR report.
                    PrintPotpisOvlastene = "2"
                    PrikazPopustInfo = "0"
                    Dim rpt As New RMFakturaJUR(
                        printDS,
                        False,
                        CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String),
                        Naslov,
                        RMID,
                        DefDok,
                        DefOperater,
                        PrintBarkodovi,
                        PrikazPrimaoca,
                        PrikazRokInfo,
                        PrikazMasaZapreminaInfo,
                        PrikazDodatneNapomene,
                        PrikazSerBrojeva,
                        SortBy,
                        SortirajPoGrupama,
                        PrintPotpisOvlastene,
                        GetUser().DefOznaka,
                        PrikazPopustInfo,
                        "0")
                    Dim Report As ReportPrintTool
                    Report = New ReportPrintTool(rpt, False)
                    Report.Print()

            End Select
        Else
            ' The False branch uses the RMFaktura report set. Here "P", "1" and "2" share the same
            ' title and DefDok logic and differ only in how many copies are printed.
            Select Case Slovo
                Case "F"
                    ' DirektPrintSaFiskalnim = 2 overrides the 1 set earlier for invoice types,
                    ' which separates this fiscal path from the one in the True branch.
                    DirektPrintSaFiskalnim = 2
                    If Not String.IsNullOrEmpty(NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_BF))) Then
                        ShowYesNo(LR(1788), LR(1789), LR(20), False)
                        If gYesNo = ENUM_YES_NO.NO Then
                            GoTo IzDirektPrinta
                        End If
                    End If

                    zapamtiSortZaDirektPrint = SortBy

                    frPrint = New FakturePrintForm
                    frPrint.myFazID = RMID
                    frPrint.mySklad = _Konto
                    frPrint.MySortBy = SortBy
                    frPrint.myVD = vrstaDokumenta
                    frPrint.myVS = VrstaSkladista
                    frPrint.myIsFaktureUsluga = False
                    frPrint.myPodVD = CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String)
                    frPrint.myBrojRacuna = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String)
                    frPrint.myDatumRacuna = CType(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), Date)
                    frPrint.myBF = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_BF))
                    frPrint.myRF = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_RF))
                    frPrint.myPartner = CType(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), String)
                    frPrint.myDTStavke = CType(GCSta.DataSource, DataTable)
                    frPrint.myDTNP = classRMZag.Faktura_NP_Direkt(RMID)
                    frPrint.SetBFCallback = AddressOf BFCallback
                    frPrint.myIsDirect = isDirect
                    frPrint.Fiskalizacija(True)

                Case "P"
                    ' DefDok starts as "0". A user DefDok of 1 adds the LR(1250) suffix to the
                    ' title, for example "<invoice title>/<LR(1250) text>". A user DefDok of 7
                    ' maps to report variant 4 with the LR(2104) title, and any other value keeps
                    ' "0" and the original title.
                    If GetUser().DefDok = 1 Then
                        Naslov = Naslov & "/" & LR(1250)
                        DefDok = 1
                    ElseIf GetUser().DefDok = 7 Then
                        DefDok = 4
                        Naslov = LR(2104)
                    End If
                    ' With the CyteRen licence, the insurance codes rr, ir, ko and re force
                    ' variant 4 and the LR(2104) title. The match ignores case, and it overrides
                    ' the user's DefDok choice.
                    If ImaLicencuCyteRen() Then
                        If GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "rr" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "ir" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "ko" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "re" Then
                            DefDok = 4
                            Naslov = LR(2104)
                        End If
                    End If
                    ' RMFaktura takes more arguments than RMFakturaJUR. The trailing values are
                    ' passed as fixed constants on all three of the "P", "1" and "2" paths.
                    Dim rpt As New RMFaktura(
                        printDS,
                        False,
                        CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String),
                        Naslov,
                        RMID,
                        DefDok,
                        DefOperater,
                        PrintBarkodovi,
                        PrikazPrimaoca,
                        PrikazRokInfo,
                        PrikazMasaZapreminaInfo,
                        PrikazDodatneNapomene,
                        PrikazSerBrojeva,
                        SortBy,
                        SortirajPoGrupama,
                        PrintPotpisOvlastene,
                        GetUser().DefOznaka,
                        PrikazPopustInfo,
                        "0",
                        "0",
                        0,
                        "0",
                        True,
                        False)
                    Dim Report As ReportPrintTool
                    Report = New ReportPrintTool(rpt, False)
                    Report.Print()
                    ' With the CyteRen licence, "P" prints a second copy after an 800 ms pause.
                    If ImaLicencuCyteRen() Then
                        Thread.Sleep(800)
                        Report.Print()
                    End If
                ' "1" always prints exactly one copy, whether or not ImaLicencuCyteRen returns
                ' True, although the title and DefDok override still apply.
                Case "1"
                    If GetUser().DefDok = 1 Then
                        Naslov = Naslov & "/" & LR(1250)
                        DefDok = 1
                    ElseIf GetUser().DefDok = 7 Then
                        DefDok = 4
                        Naslov = LR(2104)
                    End If
                    ' This is the same insurance-code override as in "P". The codes are matched
                    ' after ToString and ToLower, so a null cell value would have to convert to a
                    ' string first.
                    If ImaLicencuCyteRen() Then
                        If GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "rr" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "ir" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "ko" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "re" Then
                            DefDok = 4
                            Naslov = LR(2104)
                        End If
                    End If
                    Dim rpt As New RMFaktura(
                        printDS,
                        False,
                        CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String),
                        Naslov,
                        RMID,
                        DefDok,
                        DefOperater,
                        PrintBarkodovi,
                        PrikazPrimaoca,
                        PrikazRokInfo,
                        PrikazMasaZapreminaInfo,
                        PrikazDodatneNapomene,
                        PrikazSerBrojeva,
                        SortBy,
                        SortirajPoGrupama,
                        PrintPotpisOvlastene,
                        GetUser().DefOznaka,
                        PrikazPopustInfo,
                        "0",
                        "0",
                        0,
                        "0",
                        True,
                        False)
                    Dim Report As ReportPrintTool
                    Report = New ReportPrintTool(rpt, False)
                    Report.Print()
                ' "2" always prints two copies, 800 ms apart, with the same report instance, after
                ' the same title and insurance-code adjustments as "P".
                Case "2"
                    If GetUser().DefDok = 1 Then
                        Naslov = Naslov & "/" & LR(1250)
                        DefDok = 1
                    ElseIf GetUser().DefDok = 7 Then
                        DefDok = 4
                        Naslov = LR(2104)
                    End If
                    If ImaLicencuCyteRen() Then
                        If GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "rr" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "ir" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "ko" Or
                                        GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA).ToString.ToLower = "re" Then
                            DefDok = 4
                            Naslov = LR(2104)
                        End If
                    End If
                    Dim rpt As New RMFaktura(
                        printDS,
                        False,
                        CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String),
                        Naslov,
                        RMID,
                        DefDok,
                        DefOperater,
                        PrintBarkodovi,
                        PrikazPrimaoca,
                        PrikazRokInfo,
                        PrikazMasaZapreminaInfo,
                        PrikazDodatneNapomene,
                        PrikazSerBrojeva,
                        SortBy,
                        SortirajPoGrupama,
                        PrintPotpisOvlastene,
                        GetUser().DefOznaka,
                        PrikazPopustInfo,
                        "0",
                        "0",
                        0,
                        "0",
                        True,
                        False)
                    Dim Report As ReportPrintTool
                    Report = New ReportPrintTool(rpt, False)
                    Report.Print()
                    ' The pause blocks the UI thread for 800 ms between the two Print() calls.
                    Thread.Sleep(800)
                    Report.Print()

                ' Any other Slovo in this branch opens a new FakturePrintForm as a non-modal
                ' window owned by this form, instead of printing directly. This instance is a
                ' local, not frPrint, and it is also given printDS.
                Case Else

                    Dim FrmPrintPravni As New FakturePrintForm
                    FrmPrintPravni.myFazID = RMID
                    FrmPrintPravni.mySklad = _Konto
                    FrmPrintPravni.MySortBy = SortBy
                    FrmPrintPravni.myVD = vrstaDokumenta
                    FrmPrintPravni.myVS = VrstaSkladista
                    FrmPrintPravni.myIsFaktureUsluga = False
                    FrmPrintPravni.myPodVD = CType(GVZag.GetFocusedRowCellValue(colRMZ_PodVD), String)
                    FrmPrintPravni.myBrojRacuna = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String)
                    FrmPrintPravni.myDatumRacuna = CType(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), Date)
                    FrmPrintPravni.myBF = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_BF))
                    FrmPrintPravni.myRF = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_RF))
                    FrmPrintPravni.myPartner = CType(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), String)
                    FrmPrintPravni.myDTStavke = CType(GCSta.DataSource, DataTable)
                    FrmPrintPravni.myDTNP = classRMZag.Faktura_NP_Direkt(RMID)
                    FrmPrintPravni.dsPrint = printDS
                    ' The inline callback locates the header row by RMID rather than by the
                    ' focused row, and writes the returned BF into it. The value therefore reaches
                    ' the correct row even if the focus has moved while the print form was open.
                    FrmPrintPravni.SetBFCallback = Sub(BF As String) GVZag.SetRowCellValue(GVZag.LocateByValue(0, colRMZ_ID, RMID), colRMZ_BF, BF)
                    FrmPrintPravni.myIsDirect = isDirect
                    FrmPrintPravni.Owner = Me
                    FrmPrintPravni.Show()
            End Select
        End If
' Target of the GoTo jumps taken when the user declines to repeat a fiscal print. Nothing is
' printed after it.
IzDirektPrinta:
    End Sub
#End Region
End Class
