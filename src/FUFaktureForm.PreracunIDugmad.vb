' Drives the invoice form's item-line arithmetic, the header grid and the buttons and context
' menu. Editing an item flows from PostaviStvariZaArtikal and the tax lookup into PreracunStavki,
' which rederives amounts, tax and prices from the editors. PopulateCallBack adds one saved header
' to the header grid, and RepopulateNakonKnjizenja removes posted headers and restores focus. The
' shared isLoading flag is set around programmatic edits so that the EditValueChanged and
' SelectedIndexChanged handlers exit early instead of cascading.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports System.Threading

Partial Public Class FUFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub ToDoDelegat()

    ''' <summary>
    ''' Values match the positions in ComboVrstaFakture, so SelectedIndex is compared directly
    ''' against them.
    ''' </summary>
    Public Enum VrsteFaktureIndex As Short
        NormalnaFaktura = 0
        AvansnaFaktura = 1
        ReklamiranaFaktura = 2
    End Enum

#Region "Stare varijable"
#End Region

    ''' <summary>
    ''' Loads the article by code and shows its name, unit and group in lbnSifra. Only when
    ''' bKompletIzmjene is True does it overwrite the description, tariff, tax rate and price
    ''' editors. Afterwards it starts a background lookup of the article's sales info for the
    ''' focused customer, which reports back through PrikaziInfoProdajaArtiklaCallBack.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(Sifra As String, bKompletIzmjene As Boolean)
        Dim result As String = String.Empty
        Dim myNazivArtikla As String = String.Empty
        Dim myGrupaArtikla As Integer
        Dim myProizvNaziv As String = String.Empty
        Dim myGrupaNaziv As String = String.Empty
        Dim myMasaNeto As Decimal
        Dim myMassaBruto As Decimal
        Dim myTarifa As String
        Dim myPorezPostoTarifa As Decimal

        cArtikal = New classArtikal(Sifra)
        myNazivArtikla = cArtikal.Naziv2
        myGrupaArtikla = cArtikal.Grupa
        myProizvNaziv = cArtikal.ProizvId
        myMasaNeto = cArtikal.MasaNeto
        myMassaBruto = cArtikal.MasaBruto
        myTarifa = cArtikal.Tarifa
        myGrupaNaziv = ""

        myPorezPostoTarifa = classTarife.GetTarifaPosto(cArtikal.Tarifa)

        lbnSifra.Text = cArtikal.Naziv & " (" & cArtikal.JM & ") - #" & cArtikal.GrupaNaziv & "#"
        If bKompletIzmjene = True Then
            txtDodatniOpis.EditValue = myNazivArtikla
            ' isLoading makes LookUpTarifa_EditValueChanged exit, so no recalculation runs while
            ' the tax rate is set directly on the next lines.
            isLoading = True
            LookUpTarifa.EditValue = myTarifa
            isLoading = False
            txtPorezPos.EditValue = myPorezPostoTarifa
            ceVPC.EditValue = myMasaNeto
            ceMPC.EditValue = myMassaBruto
            ceVPCPopust.EditValue = myMasaNeto
            ceMPCPopust.EditValue = myMassaBruto
        End If

        ' Every value needed from the article has been copied into locals or controls before
        ' disposal.
        cArtikal.Dispose()

        Dim info As New classRMSta(Me, "InfoArtikla", Name)
        info.P01_RMS_ID = staID
        info.P03_RMS_SIFRA = txtSifra.Text
        ' The customer id is read on the UI thread before the thread starts, so the lambda
        ' captures a plain string instead of touching the grid from the background.
        Dim kupacId As String = CStr(GVZag.GetFocusedRowCellValue(colKUPACID))
        artikalInfoThread = New Thread(Sub() info.Artikal_FaktProdajaInfoAsync(kupacId, 1))
        ' A background thread does not keep the process alive if the form closes while the lookup
        ' is still running.
        artikalInfoThread.IsBackground = True
        artikalInfoThread.Name = "InfoArtikla"
        artikalInfoThread.Start()

        Exit Sub
    End Sub

    ''' <summary>
    ''' Only the message is shown; the table argument is not used here.
    ''' </summary>
    Public Sub PrikaziInfoProdajaArtiklaCallBack(xDT As DataTable, ByVal msg As String)
        lblInfoFaktura.Text = msg
        Exit Sub
    End Sub

#Region "Rad sa FAZ-orima"
    ''' <summary>
    ''' Recalculates one item line. In retail mode MPC includes tax and tax is extracted; otherwise
    ''' VPC excludes tax and tax is added. Retail example: qty 2, MPC 12.00, 0% discount, rate 20
    ''' gives amount 24.00, tax 24*20/120 = 4.00, net 20.00, VPC 10.00.
    ''' </summary>
    Private Sub PreracunStavki(sender As Object)
        Dim myPorez As Decimal = 0
        Dim myUkPorez As Decimal = 0
        Dim myPopust As Decimal = 0
        If isMalRezim Then
            ceIznos.EditValue = modPomocneFunkcije.FMDec(ceKolicina.EditValue * ceMPC.EditValue, 2)
            cePopust.EditValue = modPomocneFunkcije.FMDec((ceIznos.EditValue * cePopustPos.EditValue) / 100, 2)
            ceIznos.EditValue = modPomocneFunkcije.FMDec(ceIznos.EditValue - cePopust.EditValue, 2)
            ' A zero rate skips the formula and gives zero tax.
            If CDec(txtPorezPos.Text) <> 0 Then
                myUkPorez = (ceIznos.EditValue * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100)
            Else
                myUkPorez = 0
            End If
            txtPorez.Properties.AccessibleDescription = FormatNumber(myUkPorez, 2)    'ukupan Plareni porez
            ' Per-unit tax needs a nonzero quantity; with zero quantity both the Tag and the Text
            ' fall back to zero instead of dividing.
            If ceKolicina.EditValue <> 0D Then
                txtPorez.Tag = FormatNumber(myUkPorez / ceKolicina.EditValue, 10)       'Plaćeni porez u valuti
                txtPorez.Text = FormatNumber(txtPorez.Tag, gZ + 1)                     'Plaćeni porez u valuti
            Else
                txtPorez.Tag = FormatNumber(0, 10)
                txtPorez.Text = FormatNumber(0, gZ + 1)
            End If
            ceIznosBez.EditValue = modPomocneFunkcije.FMDec(ceIznos.EditValue - CDec(txtPorez.Properties.AccessibleDescription), 2)
            ceVPC.EditValue = modPomocneFunkcije.FMDec(ceMPC.EditValue / (1 + CDec(txtPorezPos.Text) / 100), gZ)

            ' In retail mode the discounted-price editors simply mirror the base prices.
            ceVPCPopust.EditValue = ceVPC.EditValue
            ceMPCPopust.EditValue = ceMPC.EditValue

        Else
            ' Wholesale example: qty 3, VPC 10, discount 10%, rate 17 gives base 30, discount 3,
            ' net 27, tax 4.59, total 31.59.
            ceIznosBez.EditValue = FormatNumber(ceKolicina.EditValue * ceVPC.EditValue, 2)
            myPopust = modPomocneFunkcije.FMDec((ceIznosBez.EditValue * cePopustPos.EditValue) / 100, 2)
            ceIznosBez.EditValue = modPomocneFunkcije.FMDec(ceIznosBez.EditValue - myPopust, 2)
            If CDec(txtPorezPos.Text) <> 0 Then
                myPorez = modPomocneFunkcije.FMDec((ceIznosBez.EditValue * CDec(txtPorezPos.Text)) / 100, 10)
            Else
                myPorez = 0
            End If
            txtPorez.Properties.AccessibleDescription = FormatNumber(myPorez, 2)    'ukupan Plareni porez
            If ceKolicina.EditValue <> 0D Then
                txtPorez.Tag = FormatNumber(myPorez / ceKolicina.EditValue, 10)       'Plaćeni porez u valuti
                txtPorez.Text = FormatNumber(txtPorez.Tag, gZ + 1)                     'Plaćeni porez u valuti
            Else
                txtPorez.Tag = FormatNumber(0, 10)
                txtPorez.Text = FormatNumber(0, gZ + 1)
            End If
            ceIznos.EditValue = modPomocneFunkcije.FMDec(ceIznosBez.EditValue + myPorez, 2)

            ' myPopust is reused here as the per-unit tax amount, not a discount. With VPC 10 and
            ' rate 17 it is 1.70, so MPC becomes 11.70.
            myPopust = (ceVPC.EditValue * CDec(txtPorezPos.Text)) / 100
            myPopust = modPomocneFunkcije.FMDec(myPopust, 10)
            ceMPC.EditValue = ceVPC.EditValue + myPopust
            ceMPC.EditValue = modPomocneFunkcije.FMDec(ceMPC.EditValue, 2)

            ' The displayed discount is grossed up by tax. In the example above it is (30-27)*1.17
            ' = 3.51.
            If cePopustPos.EditValue <> 0D Then
                myPopust = ((ceVPC.EditValue * ceKolicina.EditValue) - ceIznosBez.EditValue)
                cePopust.EditValue = modPomocneFunkcije.FMDec(myPopust * (1 + CDbl(txtPorezPos.Text) / 100), 2)
            Else
                cePopust.EditValue = modPomocneFunkcije.FMDec(0D, 2)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the grid footer sum of colRMS_IZLAZMPV. The label is reset to zero first, so it still
    ''' reads zero if the conversion fails. izStavke is not used.
    ''' </summary>
    Private Sub RuningTotalFakture(ByVal izStavke As Boolean)
        lblUkupnoFaktura.Text = FormatNumber(0, 2)
        Dim ukupnoFakture As Decimal = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString)
        lblUkupnoFaktura.Text = FormatNumber(ukupnoFakture, 2)
    End Sub

    ''' <summary>
    ''' Normal invoices show the BF field only for wholesale invoices. Advance invoices hide both
    ''' fields. Reclaimed invoices show the storno field and relabel the BF field as RF.
    ''' </summary>
    Private Sub ComboVrstaFakture_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboVrstaFakture.SelectedIndexChanged
        If isLoading Then Exit Sub
        Select Case ComboVrstaFakture.SelectedIndex
            Case VrsteFaktureIndex.NormalnaFaktura
                If myVrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    lblBFStornoDokumenta.Visible = False
                    txtBFStornoDokumenta.Visible = False
                    lblBF.Visible = True
                    txtBF.Visible = True
                    lblBF.Text = "BF"
                    lblBFStornoDokumenta.Text = LR(2546, -1)
                Else
                    lblBFStornoDokumenta.Visible = False
                    txtBFStornoDokumenta.Visible = False
                    lblBF.Visible = False
                    txtBF.Visible = False
                End If
            Case VrsteFaktureIndex.AvansnaFaktura
                lblBFStornoDokumenta.Visible = False
                txtBFStornoDokumenta.Visible = False
                lblBF.Visible = False
                txtBF.Visible = False
            Case VrsteFaktureIndex.ReklamiranaFaktura
                lblBFStornoDokumenta.Visible = True
                txtBFStornoDokumenta.Visible = True
                lblBF.Visible = True
                txtBF.Visible = True
                lblBF.Text = "RF"
                lblBFStornoDokumenta.Text = LR(2546, -1)
        End Select
    End Sub

    ''' <summary>
    ''' Takes the rate from the TAR_POSTO column of the selected tariff. A missing value counts as
    ''' 0%, and the line is then recalculated with that rate.
    ''' </summary>
    Private Sub LookUpTarifa_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LookUpTarifa.EditValueChanged
        If isLoading Then Exit Sub

        Dim postoTarife As Decimal = 0
        Dim obj As Object

        obj = LookUpTarifa.GetColumnValue("TAR_POSTO")
        If obj Is Nothing Then
        Else
            postoTarife = CDec(obj.ToString)
        End If
        txtPorezPos.Text = FormatNumber(postoTarife, 2)
        PreracunStavki(sender)
    End Sub

    ''' <summary>
    ''' Reloads the whole header grid with handlers suppressed; the argument is ignored.
    ''' </summary>
    Private Sub PopulateCallbackPuni(ByVal dummy As Integer)
        isLoading = True
        PopulateGridZaglavlja()
        isLoading = False
    End Sub

    ''' <summary>
    ''' Pro-forma document types are skipped entirely. If the header is already in the grid it is
    ''' only focused. Otherwise it is loaded, its partner, warehouse and organizational unit names
    ''' are filled in, and it is appended, focused and selected.
    ''' </summary>
    Private Sub PopulateCallBack(ByVal lokalniid As Integer)

        If myVrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Or
            myVrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or
            myVrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then
            Exit Sub
        End If
        myFazRowIndex = GVZag.LocateByValue(0, colID, lokalniid)
        ' LocateByValue returns Integer.MinValue when no row has this id.
        If myFazRowIndex <> Integer.MinValue Then
            GVZag.FocusedRowHandle = myFazRowIndex
            Exit Sub
        End If
        clZag = New classRMZag(lokalniid)

        cPartner = New classPartneri(clZag.P13_RMZ_PARTNER)
        clZag.F13_PARTNERNAZIV = cPartner.Naziv
        cPartner.Dispose()

        cKonto = New classKonta(CStr(clZag.P02_RMZ_SKLADISTE))
        clZag.F02_SKL_NAZIV = cKonto.NazivKonta
        cKonto.Dispose()

        Dim dr As DataRow
        dr = classObrJed.GetObrJed(clZag.P08_RMZ_OBRJED)
        clZag.F08_OBRJEDNAZIV = dr("OJ_NAZIV")

        dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
        GCZag.RefreshDataSource()

        myFazRowIndex = GVZag.LocateByValue(0, colID, lokalniid)
        GVZag.FocusedRowHandle = myFazRowIndex
        GVZag.SelectRow(myFazRowIndex)

        clZag.Dispose()
    End Sub

    ''' <summary>
    ''' xDT lists the ids of posted headers in FIELD1. Matching grid rows are removed, then focus
    ''' and selection are restored near the old position. The table is cleared and disposed here, so
    ''' the caller must not reuse it.
    ''' </summary>
    Private Sub RepopulateNakonKnjizenja(xDT As DataTable)
        Dim red As Integer
        Dim x As Integer
        Dim stariFocusedRow As Integer
        ' An empty table leaves the grid untouched and skips the button update.
        If xDT.Rows.Count = 0 Then
            Exit Sub
        End If
        isLoading = True
        PopulateCboGodina()
        For red = 0 To xDT.Rows.Count - 1
            ' Walking the rows backwards keeps the handles not yet visited valid after DeleteRow
            ' shifts the rows below.
            For x = GVZag.RowCount - 1 To 0 Step -1
                If xDT.Rows(red)("FIELD1") = GVZag.GetRowCellValue(x, colID) Then
                    stariFocusedRow = x
                    GVZag.DeleteRow(x)
                End If
            Next
        Next
        isLoading = False

        If xDT Is Nothing = False Then
            xDT.Clear()
            xDT.Dispose()
        End If

        GVZag.ClearSelection()
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Int32.MinValue Then
            ' stariFocusedRow holds the handle of the last row deleted. If focus landed on that
            ' same position, the items are reloaded for the row that moved up. If the old handle
            ' lies past the current focus, the deleted rows were at the end and the current row is
            ' selected. Otherwise focus moves back to the old position.
            If stariFocusedRow = GVZag.FocusedRowHandle Then
                GVZag.SelectRow(stariFocusedRow)
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colID))
            ElseIf stariFocusedRow > GVZag.FocusedRowHandle Then
                GVZag.SelectRow(GVZag.FocusedRowHandle)
            Else
                GVZag.SelectRow(stariFocusedRow)
                GVZag.FocusedRowHandle = stariFocusedRow
            End If
        Else
            GCSta.DataSource = Nothing
            GCSta2.DataSource = Nothing
        End If
        ButtonsEnabled()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The to-do list is refreshed only when that form is open.
    ''' </summary>
    Private Sub OsvjeziToDo()
        If fToDo Is Nothing = False Then
            fToDo.PopulateList()
        End If
    End Sub

#End Region

#Region "Godina-ComboBox"
    ''' <summary>
    ''' Both journal entries map to myPRIKAZ 0 and any other choice maps to 1. The header grid and
    ''' the focused header's items are then reloaded. ButtonsEnabled runs after isLoading is
    ''' cleared.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboGodina.EditValueChanged
        If isLoading Then Exit Sub
        isLoading = True
        If cboGodina.EditValue = "Dnevnik (Tekuća godina)" Then
            myPRIKAZ = 0
        ElseIf cboGodina.EditValue = "Dnevnik (Prethodne godine)" Then
            myPRIKAZ = 0
        Else
            myPRIKAZ = 1
        End If
        PopulateGridZaglavlja()

        'Stavke
        If GVZag.RowCount > 0 Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colID))
        Else
            GCSta.DataSource = Nothing
            GCSta2.DataSource = Nothing
        End If
        isLoading = False
        ButtonsEnabled()
    End Sub
#End Region

    Private Sub GVNacinPlacanja_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GVNacinPlacanja.InitNewRow
        ' dodano jer je ostajao status prethodnog reda
        Dim row As DataRow = GVNacinPlacanja.GetDataRow(e.RowHandle)
        row("NP_RMZ_ID") = 0
        row("RMZ_UPLATA") = [Decimal].Zero
    End Sub

    ''' <summary>
    ''' The indicator cell whose handle is InvalidRowHandle is drawn normally, then overlaid with
    ''' semi-transparent red (alpha 100) and a red border. The border is shrunk by one pixel so it
    ''' stays inside the bounds. Data rows show a 1-based row number.
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, rect)
            End Using

            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, rect)

        End If
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub

    ''' <summary>
    ''' Same red marking as the item grid, but without row numbers.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds

            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, r)
            End Using
            r.Height = r.Height - 1
            r.Width = r.Width - 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub

    Private Sub btnDefaultIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub

    ''' <summary>
    ''' Clears the item editors, releases the current item object and unlocks the window.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        clSta.Dispose()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnOtkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        clZag.Dispose()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnPopis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPopis.ItemClick
        Popis()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click

    End Sub

    Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    ''' <summary>
    ''' Bound to both the button and the bar item; the sound and unlocking happen only when the save
    ''' succeeds.
    ''' </summary>
    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click, btnSnimiStaZatvori.ItemClick
        If SnimiStavku() Then
            Sviraj("STAVKA")
            LockBasicWindow(0)
        End If
    End Sub

    ''' <summary>
    ''' NullToPrazno makes an empty cell count as no attached document. New and template are
    ''' therefore offered only without a document, and view and delete only with one.
    ''' </summary>
    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        'da ne može upisati novi dokument na već postojeći
        If NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DDC)) = "" Then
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
    End Sub

    ''' <summary>
    ''' The stored value is split at the first slash into archive path and file name. Only when
    ''' DeleteDocument returns an empty error string are the document cell and DOCFLAG cleared.
    ''' </summary>
    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_Brisi.Click
        Dim SourceView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim docStr As String = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(docStr) Then
            Dim errStr As String
            Dim ind As Int32 = docStr.IndexOf("/")
            Dim docArhPath As String = docStr.Substring(0, ind)
            Dim docName As String = docStr.Substring(ind + 1)

            errStr = String.Empty
            errStr = classDocumentManager.DeleteDocument(docArhPath, docName)

            If String.IsNullOrWhiteSpace(errStr) Then
                SourceView.SetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC, String.Empty)
                SourceView.SetRowCellValue(SourceView.FocusedRowHandle, col_DOCFLAG, 0)
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Opens the attached document using the whole stored path string.
    ''' </summary>
    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim SourceView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim docStr As String = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(docStr) Then
            classDocumentManager.Open(docStr)
        End If

    End Sub

End Class
