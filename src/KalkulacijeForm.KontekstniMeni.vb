' Handles the context menus of the calculation form: the header grid GVZag and the item grid
' GVSta, plus a column-header popup for GVSta. cm.Opening looks at the focused header row's
' colRMZ_DDC document reference and enables either the attach items (new, new-from-temp) or the
' view and delete items, so a header row carries at most one attached document. Attaching, by
' direct browse or by upload through a callback, writes the reference and a file-type code into
' colRMZ_DDC and col_DOCFLAG; deleting clears both. The other items pass a service code to Servisi
' or open other forms keyed by the focused header's RMZ_ID or the focused item's SIFRA.
Imports System.Drawing

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms
Imports LineWin.PartnerSearchForm
Imports DevExpress.Data.Filtering
Imports LineWin.ValutaSearchForm
Imports DevExpress.XtraGrid.Views

Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu

Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraTreeList
Imports System.Drawing.Printing
Imports System.Web.Services.Description
Imports System.Web.UI.WebControls
Imports DevExpress.Utils.Extensions
Imports DevExpress.Spreadsheet
Imports System.Xml.Serialization

Imports DevExpress.XtraPrinting

Imports DevExpress.XtraPivotGrid

Imports DevExpress.XtraPivotGrid.Customization
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Linq
Imports System.Drawing.Text
Imports System.Web.UI
Imports DevExpress.XtraScheduler

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Joins the values of the RMZ_ID and RMZ_SKLADISTE columns with "|", in the table's column
    ''' order; for RMZ_ID=15 and RMZ_SKLADISTE=3 the result is "15|3". A Nothing row, or a table
    ''' with neither column, gives an empty string.
    ''' </summary>
    Private Function PretvoriDataRow(ByVal dRow As DataRow) As String
        Dim mStr As String = String.Empty
        If Not dRow Is Nothing Then
            For Each dr As DataColumn In dRow.Table.Columns
                If dr.ColumnName = "RMZ_ID" Or dr.ColumnName = "RMZ_SKLADISTE" Then
                    ' The first match starts the string, so there is no leading separator.
                    If mStr = "" Then
                        mStr = dRow(dr.ToString())
                    Else
                        mStr = mStr & "|" & dRow(dr.ToString())
                    End If
                End If
            Next
        End If
        Return mStr
    End Function
    ''' <summary>
    ''' Only a right-click is handled; the hit info at the click point goes to the helper, which
    ''' ignores anything but a column header.
    ''' </summary>
    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown

        If e.Button = MouseButtons.Right Then
            Dim hi As GridHitInfo = GVSta.CalcHitInfo(New Point(e.X, e.Y))
            gvStaPokaziMenuGoreLijevo(hi)
        End If

    End Sub
    ''' <summary>
    ''' Shows the custom column menu for GVZag only when the hit is a column header; Init must run
    ''' with the hit info before Show places the menu at the hit point.
    ''' </summary>
    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim popup As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            popup.Init(hi)
            popup.Show(hi.HitPoint)
        End If
    End Sub
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim popup As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            popup.Init(hi)
            popup.Show(hi.HitPoint)
        End If
    End Sub
    ''' <summary>
    ''' Copies column visibility, order and displayed width (VisibleWidth) from GVSta to GVSta2,
    ''' matched by FieldName. Every GVSta field name must exist in GVSta2, or Columns(name) gives
    ''' Nothing and the assignment fails.
    ''' </summary>
    Private Sub PostaviGVSta2PremaGVSta()
        For Each gc As GridColumn In GVSta.Columns
            GVSta2.Columns(gc.FieldName).Visible = gc.Visible
            GVSta2.Columns(gc.FieldName).VisibleIndex = gc.VisibleIndex
            GVSta2.Columns(gc.FieldName).Width = gc.VisibleWidth

        Next

        ' The sort columns are rebuilt against GVSta2's own column objects in the same order,
        ' because sort info points to columns of a particular view.
        Dim col As GridColumnSortInfoCollection = GVSta.SortInfo
        Dim sortInfo As New GridColumnSortInfoCollection(GVSta2)
        sortInfo.ClearSorting()
        sortInfo.Clear()
        For Each info As GridColumnSortInfo In col
            sortInfo.Add(GVSta2.Columns(info.Column.FieldName), info.SortOrder)

        Next

        Dim ar() As GridColumnSortInfo = sortInfo.ToArray()
        ' Replacing the sort between BeginSort and EndSort makes GVSta2 re-sort once, not after
        ' each added column.
        GVSta2.BeginSort()
        GVSta2.SortInfo.ClearAndAddRange(ar)
        GVSta2.EndSort()
    End Sub
    Private Sub cm_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        ' An empty or null reference means no document is attached yet. Attach and view/delete are
        ' then switched as opposites.
        Dim docZ As String = NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DDC))
        Dim vrstaDokumentaID As Int16 = NullToInt16(GVZag.GetFocusedRowCellValue(colRMZ_PodVD))
        If docZ = "" Then
            cm_new.Enabled = True
            cm_view.Enabled = False
            cm_NewTemp.Enabled = True
            cm_Brisi.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
            cm_NewTemp.Enabled = False
            cm_Brisi.Enabled = True
        End If
        ' Adding serial numbers as UCD to items is offered only for the Pri_KOM sub-document type.
        If vrstaDokumentaID = FinancijskaKartica.EnumVPTipPodDo2.Pri_KOM Then
            cm_DodajUCDnaStavke.Enabled = True
        Else
            cm_DodajUCDnaStavke.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Opens the stored reference through the document manager; a blank reference does nothing.
    ''' </summary>
    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim SourceView As ColumnView = GCZag.FocusedView
        Dim docStr As String = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(docStr) Then
            classDocumentManager.Open(docStr)
        End If

    End Sub

    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        Dim SourceView As ColumnView = GCZag.FocusedView

        ' A zero RMZ_ID skips everything, so no document can be tied to a row without an ID.
        Dim L_ID As Int32 = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_ID)
        Dim L_Prefix As String = String.Empty
        Dim L_Opis As String = String.Empty

        If L_ID <> 0 Then
            ' The description is a localized label picked by document kind, then the document
            ' number and its date in brackets, e.g. "label: 123 (date)"; any other kind leaves it
            ' empty.
            Select Case vrstaDokumenta
                Case VrsteDokumenata.VeleprodajneKalkulacije
                    L_Opis = LR(464) & ": " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DOK) & " (" & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DATDOK) & ")"
                Case VrsteDokumenata.MaloprodajneKalkulacije
                    L_Opis = LR(467) & ": " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DOK) & " (" & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DATDOK) & ")"
                Case VrsteDokumenata.ProizvodneKalkulacije
                    L_Opis = LR(1211) & ": " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DOK) & " (" & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DATDOK) & ")"

            End Select
            ' Browse returns either an "ERROR:"-prefixed message, which is ignored here, or a
            ' "|"-separated string whose first part is the reference to store.
            Dim DocString As String = classDocumentManager.Browse(DOCPARENT.RobnoMaterijalno, L_ID, L_Opis)

            If Not String.IsNullOrWhiteSpace(DocString) Then
                If DocString.StartsWith("ERROR:") Then
                Else
                    ' For "A/racun.PDF|x", broj(0) is "A/racun.PDF", its extension ".PDF" gives
                    ' flag 4, and "A/racun.PDF" becomes the new colRMZ_DDC.
                    Dim broj As String() = DocString.Split("|")
                    Dim imeDoc As String = Path.GetExtension(broj(0).ToString())
                    ' The match ignores case, so ".PDF" gets code 4. The same table is
                    ' repeated in UploadIztempCallback, and the two must stay in step.
                    Select Case LCase(imeDoc)
                        Case ".doc", ".docx"
                            SourceView.SetFocusedRowCellValue(col_DOCFLAG, 6)
                        Case ".xls", ".xlsx"
                            SourceView.SetFocusedRowCellValue(col_DOCFLAG, 2)
                        Case ".pdf"
                            SourceView.SetFocusedRowCellValue(col_DOCFLAG, 4)
                        Case ".jpg", ".png"
                            SourceView.SetFocusedRowCellValue(col_DOCFLAG, 3)
                        Case ".zip", ".rar"
                            SourceView.SetFocusedRowCellValue(col_DOCFLAG, 7)
                        Case Else
                            SourceView.SetFocusedRowCellValue(col_DOCFLAG, 5)

                    End Select
                    SourceView.SetFocusedRowCellValue(colRMZ_DDC, broj(0).ToString())
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uploads from a temporary store instead of browsing. The dialog is modal, and the result
    ''' comes back through UploadIztempCallback, not through a return value.
    ''' </summary>
    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_NewTemp.Click
        Dim frm As DocManUploadTempForm
        Dim SourceView As ColumnView = GCZag.FocusedView

        Dim L_ID As Int32 = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_ID)
        ' Description format: "D: " + document number + " " + date + " (" + partner + ")".
        Dim l_DOC_NoviOpis As String = "D: " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DOK) &
                                        " " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DATDOK) &
                                        " (" & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_PARTNER) & ")"
        Dim L_Prefix As String = String.Empty
        If L_ID <> 0 Then
            modPomocneFunkcije.SetHourGlass(True)
            ' Vrsta 2 and DocID go to the upload form so that it can pass the header ID back to
            ' the callback as zaID.
            frm = New DocManUploadTempForm() With {.NoviOpis = l_DOC_NoviOpis, .Vrsta = 2, .DocID = L_ID}
            frm.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
            frm.ShowDialog()
            ' The form is disposed only after ShowDialog returns, so the callback has already run
            ' by then.
            frm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Finds the header row by its RMZ_ID rather than by focus, so the right row is updated even if
    ''' focus moved while the upload dialog was open. zaID must be numeric for CInt.
    ''' </summary>
    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)
        Dim SourceView1 As ColumnView = GVZag

        ' The search starts at row handle 0. A negative result means no row has that ID, and
        ' nothing is written.
        Dim RedniBroj As Int32 = SourceView1.LocateByValue(0, colRMZ_ID, CInt(zaID))
        ' Here the extension comes from the whole NoviDoc string, with no "|" splitting as in
        ' cm_new_Click.
        Dim imeDoc As String = Path.GetExtension(NoviDoc)
        If RedniBroj >= 0 Then
            Select Case LCase(imeDoc)
                Case ".doc", ".docx"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 6)
                Case ".xls", ".xlsx"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 2)
                Case ".pdf"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 4)
                Case ".jpg", ".png"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 3)
                Case ".zip", ".rar"
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 7)
                Case Else
                    SourceView1.SetRowCellValue(RedniBroj, col_DOCFLAG, 5)

            End Select
            SourceView1.SetRowCellValue(RedniBroj, colRMZ_DDC, NoviDoc)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the attached document and, only on success, clears the row's reference and flag,
    ''' which re-enables the attach items at the next menu opening.
    ''' </summary>
    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_Brisi.Click
        Dim SourceView As ColumnView = GCZag.FocusedView
        Dim docStr As String = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(docStr) Then
            Dim errStr As String
            ' The reference must contain "/". It is split at the first one: "A/B/c.pdf" gives
            ' archive path "A" and name "B/c.pdf".
            Dim ind As Int32 = docStr.IndexOf("/")
            Dim docArhPath As String = docStr.Substring(0, ind)
            Dim docName As String = docStr.Substring(ind + 1)

            errStr = String.Empty
            errStr = classDocumentManager.DeleteDocument(docArhPath, docName)

            ' An empty or whitespace result from DeleteDocument means success; on any other text
            ' the row is left as it was.
            If String.IsNullOrWhiteSpace(errStr) Then
                SourceView.SetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC, String.Empty)
                SourceView.SetRowCellValue(SourceView.FocusedRowHandle, col_DOCFLAG, 0)
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' These handlers each pass one service code to Servisi; the "Dok" codes apply to the whole
    ''' document, the others to items.
    ''' </summary>
    Private Sub cm_SerBr_Click(sender As Object, e As EventArgs) Handles cm_SerBr.Click
        Servisi(modConstants.Servisi.SerialeDok)
    End Sub

    Private Sub cm_Lokacije_Click(sender As Object, e As EventArgs) Handles cm_Lokacije.Click
        Servisi(modConstants.Servisi.LokacijeDok)
    End Sub

    Private Sub cm_kopiranje_Click(sender As Object, e As EventArgs) Handles cm_Kopiranje.Click
        Servisi(modConstants.Servisi.KopiranjeDok)
    End Sub

    Private Sub cm_SerBrStavke_Click(sender As Object, e As EventArgs) Handles cm_SerBrStavke.Click
        Servisi(modConstants.Servisi.Serijski)
    End Sub

    Private Sub cm_LokacijeStavke_Click(sender As Object, e As EventArgs) Handles cm_LokacijeStavke.Click
        Servisi(modConstants.Servisi.Lokacije)
    End Sub

    Private Sub cm_RokoviStavke_Click(sender As Object, e As EventArgs) Handles cm_RokoviStavke.Click
        Servisi(modConstants.Servisi.Rokovi)
    End Sub

    Private Sub cm_Rokovi_Click(sender As Object, e As EventArgs) Handles cm_Rokovi.Click
        Servisi(modConstants.Servisi.RokoviDok)
    End Sub

    ''' <summary>
    ''' Runs the price-control report.
    ''' </summary>
    Private Sub cm_KontrolaCijena_Click(sender As Object, e As EventArgs) Handles cm_KontrolaCijena.Click
        KontrolaCijenaIzvjestaj()
    End Sub

    Private Sub cm_TKM_Click(sender As Object, e As EventArgs) Handles cm_TKM.Click
        ' Exits on the DevExpress invalid-row handle (Int32.MinValue) and auto-filter-row handle
        ' (-2147483646), where no real header row is focused.
        If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        Dim tempStr1 As String
        Dim TKM As String = ""
        TKM = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_TKM))

        ' With no existing TKM the prompt starts blank; otherwise it is prefilled so the value can
        ' be edited.
        If String.IsNullOrEmpty(TKM) Then
            tempStr1 = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI")
        Else
            tempStr1 = InputBox("Izmjenite postojeći broj TKM/TKV", "lorneTra-EDI", TKM)
        End If

        ' InputBox returns an empty string on Cancel, so cancelling or clearing the box writes
        ' nothing.
        If Not String.IsNullOrEmpty(tempStr1) Then

            classServisiRM.TKM_UpisNaPostojeciDokument(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), tempStr1)

        End If
    End Sub

    Private Sub cm_CijeneMP_Click(sender As Object, e As EventArgs) Handles cm_CijeneMP.Click
        ' Retail prices are offered only for a wholesale warehouse whose focused document has at
        ' least one item row.
        If VrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste Then
            If GVSta.RowCount > 0 Then
                ' The form is modeless and owned by this form; its description is "number (date)
                ' supplier" from the focused header.
                Dim frm As New KalkMPSvi() With {.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID),
                                                 .myOpis = GVZag.GetFocusedRowCellValue(colRMZ_DOK) & " (" & GVZag.GetFocusedRowCellValue(colRMZ_DATDOK) & ") " &
                                                            GVZag.GetFocusedRowCellValue(colKZ_DOBAVLJAC),
                                                 .Owner = Me}
                frm.Show()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Creates a calculation from orders.
    ''' </summary>
    Private Sub cm_KalkIzNarudzbi_Click(sender As Object, e As EventArgs) Handles cm_KalkIzNarudzbi.Click
        KreiranjeKalkulacijeIzNarudzbi()
    End Sub
    ''' <summary>
    ''' Links the calculation with orders.
    ''' </summary>
    Private Sub cm_VezaSaNarudzbama_Click(sender As Object, e As EventArgs) Handles cm_VezaSaNarudzbama.Click
        PravljenjeVezeSaNarudzbom()
    End Sub

    ''' <summary>
    ''' Allocates dependent costs.
    ''' </summary>
    Private Sub cm_RasporedZavTroskova_Click(sender As Object, e As EventArgs) Handles cm_RasporedZavTroskova.Click
        RasporedZavisnihTroskovaF()
    End Sub
    Private Sub cm_ProvjeraPomocneEvidencije_Click(sender As Object, e As EventArgs) Handles cm_ProvjeraPomocneEvidencije.Click
        ' Needs the online mode; offline it only reports that the option is unavailable.
        If (gOnlineOffLine = OnlineOffLine.OnLine) Then
            Dim frm As New ProvjeraPomEvidencijeForm() With {.MdiParent = Me.MdiParent, .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)}
            frm.Show()
        Else
            Call OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Allocates ordered quantities for the transfer note.
    ''' </summary>
    Private Sub cm_RasporedNarucenihKolicina_Click(sender As Object, e As EventArgs) Handles cm_RasporedNarucenihKolicina.Click
        RasporedNarucenihKolicinaPrijenosnice()

    End Sub

    ''' <summary>
    ''' Allocates quantities that were not ordered.
    ''' </summary>
    Private Sub cm_RasporedSlobodnihKolicina_Click(sender As Object, e As EventArgs) Handles cm_RasporedSlobodnihKolicina.Click
        RasporedNenarucenihKolicinaPrijenosnice()
    End Sub
    Private Sub cm_PretvoriUEvidencijuCT_Click(sender As Object, e As EventArgs) Handles cm_PretvoriUEvidencijuCT.Click
        ' The online check comes before the focused-row check; the modal dialog gets the source
        ' warehouse, document kind, warehouse kind and header ID, and is disposed by Using.
        If (gOnlineOffLine = OnlineOffLine.OnLine) Then
            If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
            Using frm As New RMUpitnaImportKalk()
                frm.myPolaznoSkladiste = _Konto
                frm.myVD = vrstaDokumenta
                frm.myVS = VrstaSkladista
                frm.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                frm.ShowDialog(Me)
            End Using
        Else
            Call OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    Private Sub cm_DodajUCDnaStavke_Click(sender As Object, e As EventArgs) Handles cm_DodajUCDnaStavke.Click
        Dim Poruka As String = ""
        ' A non-empty returned message is a failure, shown as a warning; an empty one means
        ' success and "OK" is shown. There is no row-handle guard here, so the item relies on
        ' cm_Opening, which enables it only for Pri_KOM.
        Poruka = classServisiRM.DodajSerBr_kaoUCD_naSveArtikleKalkulacije(GVZag.GetFocusedRowCellValue(colRMZ_ID))

        If Poruka <> "" Then Call WarningMessage(Poruka) : Exit Sub

        MsgBox("OK")

    End Sub

    Private Sub cm_KreirajPomDok_Click(sender As Object, e As EventArgs) Handles cm_KreirajPomDok.Click
        If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim Poruka As String = ""
        ' Same message convention as above, with the document kind passed along with the header
        ' ID.
        Poruka = classServisiRM.KreirajPomDok(GVZag.GetFocusedRowCellValue(colRMZ_ID), vrstaDokumenta)


        If Poruka <> "" Then Call WarningMessage(Poruka) : Exit Sub


        MsgBox("OK")

    End Sub
    Private Sub cm_raspolozivostartikla_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_Raspolozivostartikla.Click
        ' Needs at least one item row and a real focused header row; the form is given the focused
        ' item's SIFRA and opens modeless as a child of this form's MDI parent.
        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim frm As RMArtikalInfoForm
        modPomocneFunkcije.SetHourGlass(True)
        frm = New RMArtikalInfoForm() With {.VrstaPoziva = modConstants.VrstaPozivaEnum.BezOznake,
                                            .prosljedjenaSifra = GVSta.GetFocusedRowCellValue(colRMS_SIFRA),
                                            .MdiParent = Me.MdiParent}
        frm.Show()

    End Sub

    Private Sub cm_PregledNabavke_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_PregledNabavke.Click

        ' Same guards and SIFRA hand-off as the availability view, but opening the
        ' procurement/sales history form.
        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim frm As RMProdajaArtiklaForm
        modPomocneFunkcije.SetHourGlass(True)
        frm = New RMProdajaArtiklaForm() With {.prosljedjenaSifra = GVSta.GetFocusedRowCellValue(colRMS_SIFRA),
                                                .MdiParent = Me.MdiParent}
        frm.Show()

    End Sub

    Private Sub OsvjeziToDo()

        ' Refreshes the to-do list only when that form exists.
        If Not fToDo Is Nothing Then fToDo.PopulateList()

    End Sub

End Class
