' Prints or previews the calculation document focused in the header grid of KalkulacijeForm.
' Printaj checks that the print button is enabled and that the item grid has rows. Online, it
' compares the item count on screen with the count returned by classRMZag.KontrolaPrinta, and in
' FEFO mode 4 it also requires an "OK" reply from classServisiRM; offline, FEFO mode 4 blocks
' printing. It then builds a sort string from the grid's sorted columns via KreirajSort and passes
' the document id, sort, document type and sub-type to one of three reports run through
' ReportPrintTool.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports System.Drawing
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraNavBar

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Stampa"

    ''' <summary>
    ''' isDirect chooses printing versus ribbon preview, isObrazac chooses the form reports,
    ''' isKomisija and isDodaniText reach only RMKalkulacijeLReport, and isBarKod goes to all three
    ''' reports.
    ''' </summary>
    Private Sub Printaj(isDirect As Boolean, isBarKod As Int16, isObrazac As Boolean, isKomisija As Boolean, isDodaniText As Boolean)
        ' A disabled print button or an empty item grid makes the call return without any message.
        If Me.btnPrint.Enabled Then
            If GVSta.RowCount = 0 Then Exit Sub
            Dim vRMZID As String = ""
            ' The focused header row's id, as text, identifies the document each report loads.
            vRMZID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID).ToString()

            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Dim brojKontrolisanihArtikala As Decimal
                ' The count comes from the bound DataTable rather than the grid view, so a grid
                ' filter alone does not cause a mismatch.
                Dim brojStavki As Integer = CType(GCSta.DataSource, DataTable).Rows.Count
                ' If the count returned for the document differs from the items held on screen,
                ' the user is warned, the items are reloaded from the database and nothing is
                ' printed.
                If classRMZag.KontrolaPrinta(GVZag.GetFocusedRowCellValue(colRMZ_ID), brojKontrolisanihArtikala) <> brojStavki Then
                    WarningMessage("Stavke na ekranu se razlikuju od stavki koje su zapisane u bazu!" + vbCrLf + "Ponovo prekontrolišite dokument prije printanja.")
                    PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                    Exit Sub
                End If


                ''''Provjera popunjene pomocne evidencije za zaduzene artikle'''
                If GetFirma.PracenjeFEFO = 4 Then
                    ' The check takes the document id, 0 and vrstaDokumenta; any reply other than
                    ' "OK" is parsed, shown in a notepad window and stops printing.
                    Dim Odgovor As String = classServisiRM.FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID), 0, vrstaDokumenta)
                    If Odgovor <> "OK" Then
                        MyNotePad(ParsirajCloudOdgovor(Odgovor))
                        Exit Sub
                    End If
                End If
            Else
                ' Offline, the FEFO mode 4 check cannot be made, so printing is refused with a
                ' localized warning.
                If GetFirma.PracenjeFEFO = 4 Then
                    WarningMessage(LR(3344, -1))
                    Exit Sub
                End If
            End If

            Dim vSort As String = ""
            Dim xStupac As String = ""
            Dim xSmjer As String = ""
            Dim vSmjer As String = ""

            ' Each sorted column adds one term in grid sort order, e.g. ART_NAZIV descending then
            ' RMS_MPC ascending gives "dbo.tblArtikli.ART_NAZIV DESC,dbo.tblRMSta.RMS_MPC ASC".
            If GVSta.SortedColumns.Count > 0 Then
                For i As Integer = 0 To GVSta.SortedColumns.Count - 1
                    xStupac = GVSta.SortedColumns(i).FieldName
                    xSmjer = GVSta.SortedColumns(i).SortOrder.ToString
                    ' Any sort order other than "Ascending" maps to DESC.
                    If xSmjer = "Ascending" Then
                        vSmjer = "ASC"
                    Else
                        vSmjer = "DESC"
                    End If
                    ' Grid field names are mapped to table-qualified columns; an empty or unmapped
                    ' field adds RMS_ID ASC instead, once per such column.
                    Select Case xStupac
                        Case ""
                            KreirajSort("dbo.tblRMSta.RMS_ID ASC", vSort)
                        Case "RMS_SIFRA"
                            KreirajSort("dbo.tblArtikli.ART_SIFRA " + vSmjer, vSort)
                        Case "ART_KATBR"
                            KreirajSort("dbo.tblArtikli.ART_KATBR " + vSmjer, vSort)
                        Case "ART_NAZIV"
                            KreirajSort("dbo.tblArtikli.ART_NAZIV " + vSmjer, vSort)
                        Case "ART_JM"
                            KreirajSort("dbo.tblArtikli.ART_JM " + vSmjer, vSort)
                        Case "ART_GRUPA"
                            KreirajSort("dbo.tblArtikli.ART_GRUPA " + vSmjer, vSort)
                        Case "AGP_NAZIV"
                            KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " + vSmjer, vSort)
                        Case "RMS_ULAZ"
                            KreirajSort("dbo.tblRMSta.RMS_ULAZ " + vSmjer, vSort)
                        Case "RMS_IZLAZ"
                            KreirajSort("dbo.tblRMSta.RMS_IZLAZ " + vSmjer, vSort)
                        Case "RMS_FC"
                            KreirajSort("dbo.tblRMSta.RMS_FC " + vSmjer, vSort)
                        Case "RMS_NC"
                            KreirajSort("dbo.tblRMSta.RMS_NC " + vSmjer, vSort)
                        Case "RMS_MARZA"
                            KreirajSort("dbo.tblRMSta.RMS_MARZA " + vSmjer, vSort)
                        Case "RMS_VPC"
                            KreirajSort("dbo.tblRMSta.RMS_VPC " + vSmjer, vSort)
                        Case "RMS_MPC"
                            KreirajSort("dbo.tblRMSta.RMS_MPC " + vSmjer, vSort)
                        Case "RMS_POPUSTPOS"
                            KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " + vSmjer, vSort)
                        Case "RMS_POPUSTV"
                            KreirajSort("dbo.tblRMSta.RMS_POPUSTV " + vSmjer, vSort)
                        Case "RMS_ULAZNV"
                            KreirajSort("dbo.tblRMSta.RMS_ULAZNV " + vSmjer, vSort)
                        Case "RMS_ULAZVPV"
                            KreirajSort("dbo.tblRMSta.RMS_ULAZVPV " + vSmjer, vSort)
                        Case "RMS_ULAZMPV"
                            KreirajSort("dbo.tblRMSta.RMS_ULAZMPV " + vSmjer, vSort)
                        Case "ART_ZAMJENSKI"
                            KreirajSort("dbo.tblArtikli.ART_ZAMJENSKI " + vSmjer, vSort)
                        Case "ART_PROIZVID"
                            KreirajSort("dbo.tblArtikli.ART_PROIZVID " + vSmjer, vSort)
                        Case "RMS_DODATNIOPIS"
                            KreirajSort("dbo.tblRMSta.RMS_DODATNIOPIS " + vSmjer, vSort)
                        Case Else
                            KreirajSort("dbo.tblRMSta.RMS_ID ASC", vSort)
                    End Select
                Next
            Else
                ' With no grid sorting, items print in RMS_ID order.
                vSort = "dbo.tblRMSta.RMS_ID ASC"
            End If

            If isObrazac Then
                ' The warehouse kind decides between ObrazacKCM and ObrazacKCV; both receive the
                ' same arguments, ending with a fixed 0.
                If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                    Dim TestReport As New ObrazacKCM(Nothing, vRMZID, vSort, vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_PodVD), isBarKod, 0)
                    Dim tool As New ReportPrintTool(TestReport)
                    If isDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        ' The preview window is brought to the front so it is not hidden behind
                        ' the form.
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                Else
                    Dim TestReport As New ObrazacKCV(Nothing, vRMZID, vSort, vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_PodVD), isBarKod, 0)
                    Dim tool As New ReportPrintTool(TestReport)
                    If isDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                End If
            Else
                ' Without isObrazac, the list report is used for every warehouse kind and also
                ' receives the isKomisija and isDodaniText flags.
                Dim TestReport As New RMKalkulacijeLReport(Nothing, vRMZID, vSort, vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_PodVD), isBarKod, isKomisija, isDodaniText)
                Dim tool As New ReportPrintTool(TestReport)
                If isDirect = True Then
                    tool.Print()
                Else
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                End If
            End If
        End If
    End Sub

#End Region

#Region "Sort"

    ''' <summary>
    ''' Appends xOvajSort to xSort with a comma; an empty or whitespace xSort is replaced, so the
    ''' first term has no leading comma.
    ''' </summary>
    Private Sub KreirajSort(xOvajSort As String, ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort = xSort + "," + xOvajSort
        End If
    End Sub

#End Region

End Class
