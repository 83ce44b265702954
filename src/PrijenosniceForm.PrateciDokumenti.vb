' Prints accompanying documents for the header row focused in GVZag and runs service actions on it
' and on the item row focused in GVSta. PrintajPrateceDokumente first checks focus and, in FEFO
' mode 4, a server precondition. It then turns the item grid's current sort into an SQL ORDER BY
' text and passes that, with the header ids, to RMLabeleUpitnaForm or to one of two reports.
' Servisi maps a numeric code to forms or server calls that all need online mode and read the same
' focused header values. The form fields zagid and otacZagID are rewritten on every print and are
' shared with the rest of the class.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.Math
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports Microsoft.PointOfService
Imports DevExpress.XtraGrid.Views.Base
Imports LineWin.TransferData
Imports DevExpress.Office.Utils
Imports DevExpress.XtraPivotGrid.UI
Imports DevExpress.XtraPivotGrid

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Exits without any message when btnPrint is disabled, when the item grid has no rows, or when
    ''' the header focus is invalid or sits on the auto-filter row.
    ''' </summary>
    Private Sub PrintajPrateceDokumente(vrsta As Byte)
        If btnPrint.Enabled = False OrElse GVSta.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

        ' zagid and otacZagID are form fields, not locals. They are overwritten here with RMZ_ID
        ' and RMZ_OTAC_ID of the focused header and then feed the FEFO check and every branch
        ' below.
        otacZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
        zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)

        ' Read up front but only passed to RMPrijenosnicaKalkReport in the final branch.
        Dim vrstapodDok As Short = GVZag.GetFocusedRowCellValue(colRMZ_PodVD)

        ' Online with PracenjeFEFO = 4, the server check must answer exactly "OK". Any other text
        ' is parsed and shown in a notepad window, and printing stops. Offline, that FEFO mode
        ' blocks printing with a warning because the check is only run online.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If GetFirma.PracenjeFEFO = 4 Then
                Dim poruka = FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(zagid, otacZagID, _vrstaDokumenta)
                If Not poruka = "OK" Then
                    MyNotePad(ParsirajCloudOdgovor(poruka))
                    Exit Sub
                End If
            End If
        Else
            If GetFirma.PracenjeFEFO = 4 Then
                WarningMessage(LR(3344))
                Exit Sub
            End If
        End If

        ' Sort ends up holding table-qualified column names with a direction. When the grid has no
        ' sorted columns it falls back to RMS_ID ascending.
        Dim Sort As String = ""
        Dim sortColName As String = ""
        Dim sortOrder As String = ""

        Dim s1 As DevExpress.Data.ColumnSortOrder

        ' Sorted grid columns are visited in the grid's sort priority. Example: sorting by
        ' ART_NAZIV descending, then RMS_MPC ascending, passes "dbo.tblArtikli.ART_NAZIV DESC" and
        ' then "dbo.tblRMSta.RMS_MPC ASC" to KreirajSort, each time together with Sort.
        If GVSta.SortedColumns.Count > 0 Then
            For i = 0 To GVSta.SortedColumns.Count - 1
                sortColName = GVSta.SortedColumns(i).FieldName
                s1 = GVSta.SortedColumns(i).SortOrder
                ' The enum is compared by its name as text. "Ascending" becomes ASC, and any other
                ' value becomes DESC.
                sortOrder = s1.ToString
                If sortOrder = "Ascending" Then
                    sortOrder = "ASC"
                Else
                    sortOrder = "DESC"
                End If

                ' Only the field names listed here reach the SQL text with the user's direction.
                ' An empty or unlisted field name is replaced by the fixed RMS_ID ascending term,
                ' so no grid field name is copied into the query as is.
                Select Case sortColName
                    Case "" : KreirajSort("dbo.tblRMSta.RMS_ID ASC", Sort)
                    ' Article columns are qualified with tblArtikli, the group name with
                    ' tblArtGrupe, and the rest with tblRMSta. The sort string therefore only fits
                    ' a query that exposes those tables under exactly these names.
                    Case "RMS_SIFRA" : KreirajSort("dbo.tblArtikli.ART_SIFRA " & sortOrder, Sort)
                    Case "ART_KATBR" : KreirajSort("dbo.tblArtikli.ART_KATBR " & sortOrder, Sort)
                    Case "ART_NAZIV" : KreirajSort("dbo.tblArtikli.ART_NAZIV " & sortOrder, Sort)
                    Case "ART_JM" : KreirajSort("dbo.tblArtikli.ART_JM " & sortOrder, Sort)
                    Case "ART_GRUPA" : KreirajSort("dbo.tblArtikli.ART_GRUPA " & sortOrder, Sort)
                    Case "AGP_NAZIV" : KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & sortOrder, Sort)
                    Case "RMS_ULAZ" : KreirajSort("dbo.tblRMSta.RMS_ULAZ " & sortOrder, Sort)
                    Case "RMS_IZLAZ" : KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & sortOrder, Sort)
                    Case "RMS_FC" : KreirajSort("dbo.tblRMSta.RMS_FC " & sortOrder, Sort)
                    Case "RMS_NC" : KreirajSort("dbo.tblRMSta.RMS_NC " & sortOrder, Sort)
                    Case "RMS_MARZA" : KreirajSort("dbo.tblRMSta.RMS_MARZA " & sortOrder, Sort)
                    Case "RMS_VPC" : KreirajSort("dbo.tblRMSta.RMS_VPC " & sortOrder, Sort)
                    Case "RMS_MPC" : KreirajSort("dbo.tblRMSta.RMS_MPC " & sortOrder, Sort)
                    Case "RMS_POPUSTPOS" : KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & sortOrder, Sort)
                    Case "RMS_POPUSTV" : KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & sortOrder, Sort)
                    Case "RMS_ULAZNV" : KreirajSort("dbo.tblRMSta.RMS_ULAZNV " & sortOrder, Sort)
                    Case "RMS_ULAZVPV" : KreirajSort("dbo.tblRMSta.RMS_ULAZVPV " & sortOrder, Sort)
                    Case "RMS_ULAZMPV" : KreirajSort("dbo.tblRMSta.RMS_ULAZMPV " & sortOrder, Sort)
                    Case "RMS_IZLAZNV" : KreirajSort("dbo.tblRMSta.RMS_IZLAZNV " & sortOrder, Sort)
                    Case "RMS_IZLAZVPV" : KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & sortOrder, Sort)
                    Case "RMS_IZLAZMPV" : KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " & sortOrder, Sort)
                    Case Else : KreirajSort("dbo.tblRMSta.RMS_ID ASC", Sort)
                End Select
            Next i
        Else
            Sort = "dbo.tblRMSta.RMS_ID ASC"
        End If

        ' A vrsta of 3 opens the label dialog, 4 previews RMPrijenosnicaBarKodReport, and every
        ' other value previews RMPrijenosnicaKalkReport. Each branch looks up the warehouse type
        ' separately.
        If vrsta = 3 Then
            ' The row is found in cacheSklad by the header's RMZ_SKLADISTE2 value.
            ' DataRowCollection.Find needs a primary key on cacheSklad, and the key must be
            ' present there for the indexer to have a row.
            Dim PorPN As Short = cacheSklad.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))("SKL_VRSTA_SKLADISTA")

            Using F As New RMLabeleUpitnaForm()
                Dim SifreZaFiltriranje As String = ""
                ' With an active filter on the item grid, the RMS_SIFRA values of the visible rows
                ' are joined with commas. For example, codes A1 and B2 give "A1,B2". Without a
                ' filter the string stays empty.
                If GVSta.ActiveFilter.Count > 0 Then
                    Dim artRow As Integer = 0

                    For artRow = 0 To GVSta.RowCount - 1
                        If SifreZaFiltriranje = "" Then
                            SifreZaFiltriranje = GVSta.GetRowCellValue(artRow, colRMS_SIFRA)
                        Else
                            SifreZaFiltriranje = SifreZaFiltriranje & "," & GVSta.GetRowCellValue(artRow, colRMS_SIFRA)
                        End If
                    Next
                End If

                ' The dialog receives the same sort text the reports get, plus the header's
                ' RMZ_TKM, the parent header id, the warehouse type and _Konto. It runs modally
                ' with this form as owner, and Using disposes it once it closes.
                F.mySort = Sort
                F.myTKM = GVZag.GetFocusedRowCellValue(colRMZ_TKM)
                F.myFAZ = otacZagID
                F.myVS = PorPN
                F.myNizSifriZaFiltriranje = SifreZaFiltriranje
                F.mySklad = _Konto
                F.ShowDialog(Me)
            End Using
        ElseIf vrsta = 4 Then
            Dim pVDbk As Short = cacheSklad.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))("SKL_VRSTA_SKLADISTA")
            ' The report gets both header ids, the sort, vrsta itself and the warehouse type, and
            ' opens in a ribbon preview window.
            Dim PrintKalkBk As DevExpress.XtraReports.UI.XtraReport = New RMPrijenosnicaBarKodReport(zagid, otacZagID, Sort, vrsta, pVDbk)
            Dim printToolBk As New DevExpress.XtraReports.UI.ReportPrintTool(PrintKalkBk)
            printToolBk.ShowRibbonPreview()
        Else
            ' Prices are switched on only for vrsta 10 or 21. Every other value that reaches this
            ' branch prints without them.
            Dim prikaziCijene As Boolean = False
            If vrsta = 10 Or vrsta = 21 Then
                prikaziCijene = True
            End If
            Dim VD As Short = cacheSklad.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))("SKL_VRSTA_SKLADISTA")
            Dim PrintKalk As DevExpress.XtraReports.UI.XtraReport = New RMPrijenosnicaKalkReport(zagid, otacZagID, Sort, vrsta, VD, prikaziCijene, vrstapodDok)
            Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(PrintKalk)
            printTool.ShowRibbonPreview()
        End If
    End Sub


#Region "Servisi"

    ''' <summary>
    ''' Runs the service action chosen by Ulaz; values outside 0 to 7 do nothing. Each branch
    ''' requires online mode and otherwise calls OpcijaNijeDostupnaUOffLine. Branches 0 to 4 switch
    ''' the hourglass on and open a non-modal MDI child preloaded from the focused rows. Branches 5
    ''' and 6 ask for confirmation and call a server routine, and branch 7 calls Union_FEFO.
    ''' </summary>
    Private Sub Servisi(Ulaz As Short)
        Dim gr As String = ""
        Select Case Ulaz
            Case 0
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    ' EvidencijaSerBrPrenosnice with myTIP 0 is tied to the focused item through
                    ' its RMS_OTACID, not its own id.
                    Dim f As New EvidencijaSerBrPrenosnice()
                    f.MdiParent = Me.MdiParent
                    f.myTIP = 0
                    f.myStaID = GVSta.GetFocusedRowCellValue(colRMS_OTACID)
                    f.myPolaznoZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    f.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                    f.myPolaznoSklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE) ' u biti isti
                    f.myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
                    f.myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    f.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    f.myVD = _vrstaDokumenta
                    f.Show()
                Else
                    OpcijaNijeDostupnaUOffLine()
                End If
            Case 1
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim f As New EvidencijaSerBrForm()
                    f.MdiParent = Me.MdiParent
                    f.myTIP = 1
                    ' Passes -1 instead of an item id, so this branch does not depend on which
                    ' item row is focused. Case 2 opens the same form with the same myTIP and
                    ' differs only in this value.
                    f.myStaID = -1
                    f.myPolaznoZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    f.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                    f.myPolaznoSklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE) ' u biti isti
                    f.myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
                    f.myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    f.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    f.myVD = _vrstaDokumenta
                    f.Show()
                Else
                    OpcijaNijeDostupnaUOffLine()
                End If
            Case 2
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim f As New EvidencijaSerBrForm()
                    f.MdiParent = Me.MdiParent
                    f.myTIP = 1
                    f.myStaID = GVSta.GetFocusedRowCellValue(colRMS_OTACID) ' to je jedini razl. ovdje je jedan red sta a tu ih je vise
                    f.myPolaznoZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    f.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                    f.myPolaznoSklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE) ' u biti isti
                    f.myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
                    f.myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    f.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    f.myVD = _vrstaDokumenta
                    f.Show()
                Else
                    OpcijaNijeDostupnaUOffLine()
                End If
            Case 3
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim f As New EvidencijaSerBrForm()
                    f.MdiParent = Me.MdiParent
                    ' Cases 3 and 4 also clear myDodatnaEvidencija. Case 3 uses myTIP 2 on
                    ' EvidencijaSerBrForm, while case 4 uses myTIP 3 on EvidencijaSerBrPrenosnice.
                    f.myTIP = 2
                    f.myStaID = GVSta.GetFocusedRowCellValue(colRMS_OTACID)
                    f.myPolaznoZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    f.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                    f.myPolaznoSklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE) ' u biti isti
                    f.myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
                    f.myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    f.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    f.myDodatnaEvidencija = String.Empty
                    f.myVD = _vrstaDokumenta
                    f.Show()
                Else
                    OpcijaNijeDostupnaUOffLine()
                End If
            Case 4
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim f As New EvidencijaSerBrPrenosnice()
                    f.MdiParent = Me.MdiParent
                    f.myTIP = 3
                    f.myStaID = GVSta.GetFocusedRowCellValue(colRMS_OTACID)
                    f.myPolaznoZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                    f.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                    f.myPolaznoSklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE) ' u biti isti
                    f.myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
                    f.myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                    f.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                    f.myDodatnaEvidencija = String.Empty
                    f.myVD = _vrstaDokumenta
                    f.Show()
                Else
                    OpcijaNijeDostupnaUOffLine()
                End If
            Case 5
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    ' ShowYesNo reports the answer through the global gYesNo, which is read right
                    ' after it. Cases 5 and 6 differ only in the server routine called, and both
                    ' pass the header id, the parent id and RMZ_SKLADISTE2.
                    ShowYesNo(LR(3066), LR(1811), LR(21))
                    If gYesNo Then
                        gr = Prijenosnice_DodavanjeRokovaFEFO(GVZag.GetFocusedRowCellValue(colRMZ_ID), _
                                                                   GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), _
                                                                   GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))
                        ' The routine answers with text. Empty or whitespace means success and
                        ' gives a short confirmation, while anything else is parsed as a server
                        ' reply and shown in a notepad window.
                        If Not String.IsNullOrWhiteSpace(gr) Then
                            MyNotePad(ParsirajCloudOdgovor(gr))
                        Else
                            MsgBox("Gotovo!")
                        End If
                    End If
                Else
                    OpcijaNijeDostupnaUOffLine() : Exit Sub
                End If
            Case 6
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    ShowYesNo(LR(3066), LR(1811), LR(21))
                    If gYesNo Then
                        gr = Prijenosnice_DodavanjeRokovaNedostajucih(GVZag.GetFocusedRowCellValue(colRMZ_ID), _
                                                                   GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), _
                                                                   GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))
                        If Not String.IsNullOrWhiteSpace(gr) Then
                            MyNotePad(ParsirajCloudOdgovor(gr))
                        Else
                            MsgBox("Gotovo!")
                        End If
                    End If
                Else
                    OpcijaNijeDostupnaUOffLine() : Exit Sub
                End If
            Case 7
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    Union_FEFO()
                Else
                    OpcijaNijeDostupnaUOffLine() : Exit Sub
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Does nothing unless a real header row is focused. Before showing the modal dialog, it hands
    ''' over Servis_StavkeOdIstorijeCallback as SifreCallBack wrapped in a KnjizenjeDelegat. Using
    ''' disposes the dialog after it closes.
    ''' </summary>
    Private Sub Servis_StavkeOdIstorijeAutoServisa()
        If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        Using F As New PrijenosnicaOdIstorijeVozila
            F.SifreCallBack = New KnjizenjeDelegat(AddressOf Servis_StavkeOdIstorijeCallback)
            F.ShowDialog()
        End Using
    End Sub

#End Region



End Class
