' Builds and edits the open receipt shown in the GCRacun grid of the touch POS form, and routes it
' to tables, payment and order saving. DodajStavku and SkiniStavku change a line's quantity and
' its recalculated values through classRMSta. They write both to the grid and to its bound
' DataTable, and each ends with PostaviIznosRacuna so lblTotalRacun matches the sum of the retail
' value column. InstrukcijeCallback is the one entry that chooses between them. The chosen table
' is kept in the shared brojStola field, which StoloviCallBack sets and the order flows clear.
' btnNarudzba_Click reads it together with the grid and the instructions toggle to pick a flow,
' and saving runs on a background thread from a copy of the grid's table.
Imports LineWin
Imports System.Threading
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports LineWin.modConstants
Imports LineWin.modLWData
Imports LineWin.modPomocneFunkcije
Imports LineWin.modZajednicke
Partial Public Class TouchPOSForm
    Inherits DevExpress.XtraEditors.XtraForm






#Region "Racuni"
    ''' <summary>
    ''' Adds a quantity of an article to the receipt, either by growing an existing line or by
    ''' appending a new one, then refreshes the total. It uses the shared fields myArtikalStruktura,
    ''' staID, zagID and clSta as working state, and clears myArtikalStruktura on exit.
    ''' </summary>
    Private Sub DodajStavku(ByVal Sifra As String, ByVal Instrukcije As String, ByVal Kolicina As Decimal,
                            ByVal popustPos As Decimal)
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, GetKasa.Skladiste, True)
        ' An empty name means the code was not found for the register's warehouse, so nothing is
        ' added.
        If String.IsNullOrEmpty(myArtikalStruktura.Naziv) Then Return
        ' Articles of kind "347" are exempt; any other article needs both a nonzero purchase price
        ' and a nonzero retail price.
        If myArtikalStruktura.Vrsta <> "347" AndAlso (myArtikalStruktura.NC = 0 Or myArtikalStruktura.MPC = 0) Then
            WarningMessage("Artikal ima prodajnu ili nabavnu cijenu nula (0). Prodaja nije moguća!")
            Return
        End If
        ' Starts as the requested quantity, and becomes the old quantity plus the requested one
        ' when merging into an existing line.
        Dim izlaz As Decimal = Kolicina
        '----- Da li je stavka u kartici itista, samo se uvecaje, to je onda sopstveno STAID
        Dim grd As ColumnView = CType(GCRacun.FocusedView, ColumnView)
        grd.BeginUpdate()
        Dim pozicijaUKarticiFokusa As Integer = 0
        Try
            ' Searches from row handle 0 for the first row with the same article code; only that
            ' first match is considered for merging.
            pozicijaUKarticiFokusa = grd.LocateByValue(pozicijaUKarticiFokusa, advRMS_SIFRA, Sifra)
            ' Integer.MinValue is the grid's result when no row matches; -1 then means "append a
            ' new line" for the rest of the method.
            If pozicijaUKarticiFokusa = Integer.MinValue Then
                pozicijaUKarticiFokusa = -1
                staID = NewInt()
            Else
                ' A line is merged only when neither the new request nor the existing line carries
                ' instructions and both have the same POS discount. For example, an existing line
                ' with discount 10 and a new request with discount 0 gets its own line with a new
                ' staID.
                If Not String.IsNullOrWhiteSpace(Instrukcije) OrElse
                    Not String.IsNullOrWhiteSpace(Convert.ToString(grd.GetRowCellValue(pozicijaUKarticiFokusa, advRMS_DODATNIOPIS))) OrElse
                    grd.GetRowCellValue(pozicijaUKarticiFokusa, advRMS_POPUSTPOS) <> popustPos Then
                    pozicijaUKarticiFokusa = -1
                    staID = NewInt()
                Else
                    ' Merging keeps the existing line's id so the row stays the same record.
                    staID = CInt(grd.GetRowCellValue(pozicijaUKarticiFokusa, advRMS_ID))
                    izlaz = CDec(grd.GetRowCellValue(pozicijaUKarticiFokusa, advRMS_IZLAZ))
                    ' Example: an existing quantity of 2 and Kolicina 1 give izlaz 3, which
                    ' replaces the line's quantity instead of adding a second line.
                    izlaz += Kolicina
                End If
            End If
        Catch
            ' ignored
        End Try

        ' Placed after the Try so the view is unlocked even when the lookup throws, since the
        ' Catch swallows the exception.
        grd.EndUpdate()
        'ZagID
        If grd.RowCount = 0 Then
            ' The first line of an empty receipt creates the header id; later lines reuse row 0's
            ' RMZ_ID, so every line shares one header.
            zagID = NewInt()
        Else
            zagID = CInt(grd.GetRowCellValue(0, advRMZ_ID))
        End If
        ' A fresh classRMSta gets the quantity and the article's prices, and
        ' PreracunFaktSta("ceMPC", ...) recalculates the per-line values (P19 and P25 to P29) that
        ' are copied into the grid below.
        clSta = New classRMSta
        With clSta
            .P05_RMS_IZLAZ = izlaz
            .P09_RMS_NC = myArtikalStruktura.NC
            ' Margin inputs and the value discount are set to zero; only the POS discount comes
            ' from the caller and the POS tax from the article.
            .F10_RMS_MARZAPOS = 0
            .P10_RMS_MARZA = 0
            .P11_RMS_VPC = myArtikalStruktura.VPC
            .P12_RMS_MPC = myArtikalStruktura.MPC
            .P13_RMS_POPUSTPOS = popustPos
            .P14_RMS_POPUSTV = 0
            .P18_RMS_POREZPOS = CDec(myArtikalStruktura.PorezPos)
            .PreracunFaktSta("ceMPC", myVS, 0, 0)
            ' With a discount, the calculation string has four plus-separated parts: popustPos
            ' first and zero for the other three. The four-part description "Osnovni+Ne+Ne+Ne"
            ' matches it. Without a discount, both are empty.
            If popustPos <> 0 Then
                .P15_RMS_POPUSTRACUNICA = FMDec(popustPos, 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2)
                .P16_RMS_POPUSTOPIS = "Osnovni+Ne+Ne+Ne"
            Else
                .P15_RMS_POPUSTRACUNICA = ""
                .P16_RMS_POPUSTOPIS = ""
            End If
        End With
        If pozicijaUKarticiFokusa = -1 Then
            Dim noviRed As DataRow
            ' The new line is built directly on the bound DataTable, so the grid shows it once the
            ' row is added.
            noviRed = CType(GCRacun.DataSource, DataTable).NewRow
            noviRed("RMS_ID") = staID
            noviRed("RMZ_ID") = zagID
            noviRed("RMS_SIFRA") = myArtikalStruktura.Sifra
            noviRed("ART_NAZIV") = myArtikalStruktura.Naziv
            noviRed("RMS_IZLAZ") = izlaz
            ' Numeric columns pass through FMDec with a per-column second argument: gNC for
            ' purchase price, gZ for margin and wholesale price, 10 for tax and 2 for value
            ' columns.
            noviRed("RMS_NC") = FMDec(clSta.P09_RMS_NC, gNC)
            noviRed("RMS_MARZA") = FMDec(clSta.P10_RMS_MARZA, gZ)
            noviRed("RMS_VPC") = FMDec(clSta.P11_RMS_VPC, gZ)
            noviRed("RMS_POREZ") = FMDec(clSta.P19_RMS_POREZ, 10)
            noviRed("RMS_MPC") = FMDec(clSta.P12_RMS_MPC, 2)
            noviRed("RMS_POPUSTPOS") = FMDec(clSta.P13_RMS_POPUSTPOS, 2)
            noviRed("RMS_POPUSTV") = clSta.P14_RMS_POPUSTV
            noviRed("RMS_POPUSTOPIS") = clSta.P16_RMS_POPUSTOPIS
            noviRed("RMS_POPUSTRACUNICA") = clSta.P15_RMS_POPUSTRACUNICA
            noviRed("RMS_IZLAZNV") = FMDec(clSta.P25_RMS_IZLAZNV, 2)
            noviRed("RMS_IZLAZMARZAV") = FMDec(clSta.P26_RMS_IZLAZMARZAV, 2)
            noviRed("RMS_IZLAZVPV") = FMDec(clSta.P27_RMS_IZLAZVPV, 2)
            noviRed("RMS_IZLAZPOREZV") = FMDec(clSta.P28_RMS_IZLAZPOREZV, 2)
            noviRed("RMS_IZLAZMPV") = FMDec(clSta.P29_RMS_IZLAZMPV, 2)
            noviRed("RMS_TARIFA") = myArtikalStruktura.Tarifa
            noviRed("RMS_POREZPOS") = FMDec(CDec(myArtikalStruktura.PorezPos), 2)
            noviRed("ART_POS_PLUKASE") = myArtikalStruktura.POS_PLUKase
            noviRed("ART_JM") = myArtikalStruktura.JM
            noviRed("RMS_UNESENIBARKOD") = myArtikalStruktura.BarKodPronadjeni
            noviRed("RMS_DODATNIOPIS") = Instrukcije
            CType(GCRacun.DataSource, DataTable).Rows.Add(noviRed)
            ' Moves focus to the end of the view so the added line becomes current, which matters
            ' because SkiniStavku always works on the focused row.
            grd.SelectRow(grd.RowCount)
            grd.MoveBy(grd.RowCount)
        Else
            ' For an existing line, the quantity and the five value columns are written through
            ' the view. They are then written again straight onto the DataTable row found by
            ' GetDataSourceRowIndex, which maps a view row handle to a table index.
            grd.SetRowCellValue(pozicijaUKarticiFokusa, advRMS_IZLAZ, FMDec(izlaz, gK))
            grd.SetRowCellValue(pozicijaUKarticiFokusa, advRMS_IZLAZNV, FMDec(clSta.P25_RMS_IZLAZNV, 2))
            grd.SetRowCellValue(pozicijaUKarticiFokusa, advRMS_IZLAZMARZAV, FMDec(clSta.P26_RMS_IZLAZMARZAV, 2))
            grd.SetRowCellValue(pozicijaUKarticiFokusa, advRMS_IZLAZVPV, FMDec(clSta.P27_RMS_IZLAZVPV, 2))
            grd.SetRowCellValue(pozicijaUKarticiFokusa, advRMS_IZLAZPOREZV, FMDec(clSta.P28_RMS_IZLAZPOREZV, 2))
            grd.SetRowCellValue(pozicijaUKarticiFokusa, advRMS_IZLAZMPV, FMDec(clSta.P29_RMS_IZLAZMPV, 2))
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(pozicijaUKarticiFokusa))("RMS_IZLAZ") =
                FMDec(izlaz, gK)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(pozicijaUKarticiFokusa))("RMS_IZLAZNV") =
                FMDec(clSta.P25_RMS_IZLAZNV, 2)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(pozicijaUKarticiFokusa))("RMS_IZLAZMARZAV") =
                FMDec(clSta.P26_RMS_IZLAZMARZAV, 2)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(pozicijaUKarticiFokusa))("RMS_IZLAZVPV") =
                FMDec(clSta.P27_RMS_IZLAZVPV, 2)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(pozicijaUKarticiFokusa))("RMS_IZLAZPOREZV") =
                FMDec(clSta.P28_RMS_IZLAZPOREZV, 2)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(pozicijaUKarticiFokusa))("RMS_IZLAZMPV") =
                FMDec(clSta.P29_RMS_IZLAZMPV, 2)
            ' Focus moves to the merged line so a following removal acts on it.
            grd.MoveBy(pozicijaUKarticiFokusa - grd.FocusedRowHandle)
            grd.SelectRow(pozicijaUKarticiFokusa)
            grd.FocusedRowHandle = pozicijaUKarticiFokusa
            ' AcceptChanges marks the edited table rows as unchanged.
            CType(GCRacun.DataSource, DataTable).AcceptChanges()
        End If
        clSta.Dispose()
        ' The total is recalculated after every addition.
        PostaviIznosRacuna()
        myArtikalStruktura = Nothing
    End Sub

    ''' <summary>
    ''' Lowers the focused line's quantity by kolicinaSkidanja, deletes the line when nothing
    ''' remains, then commits the table and refreshes the total. It works only on the focused row.
    ''' </summary>
    Private Sub SkiniStavku(ByVal kolicinaSkidanja As Decimal)
        Dim izlaz As Decimal = 1
        Dim grd As ColumnView = CType(GCRacun.FocusedView, ColumnView)
        staID = CInt(grd.GetFocusedRowCellValue(advRMS_ID))
        ' Example: a quantity of 3 with kolicinaSkidanja 1 gives 2, so the line is recalculated;
        ' kolicinaSkidanja 5 gives -2, so the line is removed.
        izlaz = CDec(grd.GetFocusedRowCellValue(advRMS_IZLAZ)) - kolicinaSkidanja
        ' An empty id cell converts to 0, in which case nothing changes.
        If staID = 0 Then Return
        ' The article is read again to get its current prices for recalculating the remaining
        ' quantity.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(CType(grd.GetFocusedRowCellValue(advRMS_SIFRA), String),
                                                             GetKasa.Skladiste, True)
        ' The row handle is converted to a DataTable index because the removal and the direct
        ' edits go through the table, not the view.
        Dim fokusRowHandle As Integer = grd.GetDataSourceRowIndex(grd.FocusedRowHandle)
        If izlaz <= 0 Then 'Brisemo red
            CType(GCRacun.DataSource, DataTable).Rows.RemoveAt(fokusRowHandle)
        Else 'Smanjujemo kolicinu
            clSta = New classRMSta
            With clSta
                .P05_RMS_IZLAZ = izlaz
                .P09_RMS_NC = myArtikalStruktura.NC
                .F10_RMS_MARZAPOS = 0
                .P10_RMS_MARZA = 0
                .P11_RMS_VPC = myArtikalStruktura.VPC
                .P12_RMS_MPC = myArtikalStruktura.MPC
                ' The line keeps its own POS discount, while prices and tax are re-read from the
                ' article.
                .P13_RMS_POPUSTPOS = CDec(grd.GetFocusedRowCellValue(advRMS_POPUSTPOS))
                .P14_RMS_POPUSTV = 0
                .P18_RMS_POREZPOS = CDec(myArtikalStruktura.PorezPos)
                .PreracunFaktSta("ceMPC", myVS, 0, 0)
            End With
            grd.SetFocusedRowCellValue(advRMS_IZLAZ, izlaz)
            grd.SetFocusedRowCellValue(advRMS_IZLAZNV, clSta.P25_RMS_IZLAZNV)
            grd.SetFocusedRowCellValue(advRMS_IZLAZMARZAV, clSta.P26_RMS_IZLAZMARZAV)
            grd.SetFocusedRowCellValue(advRMS_IZLAZVPV, clSta.P27_RMS_IZLAZVPV)
            grd.SetFocusedRowCellValue(advRMS_IZLAZPOREZV, clSta.P28_RMS_IZLAZPOREZV)
            grd.SetFocusedRowCellValue(advRMS_IZLAZMPV, clSta.P29_RMS_IZLAZMPV)
            clSta.Dispose()
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(grd.FocusedRowHandle))("RMS_IZLAZ") =
                FMDec(izlaz, gK)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(grd.FocusedRowHandle))("RMS_IZLAZNV") =
                FMDec(clSta.P25_RMS_IZLAZNV, 2)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(grd.FocusedRowHandle))("RMS_IZLAZMARZAV") =
                FMDec(clSta.P26_RMS_IZLAZMARZAV, 2)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(grd.FocusedRowHandle))("RMS_IZLAZVPV") =
                FMDec(clSta.P27_RMS_IZLAZVPV, 2)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(grd.FocusedRowHandle))("RMS_IZLAZPOREZV") =
                FMDec(clSta.P28_RMS_IZLAZPOREZV, 2)
            CType(GCRacun.DataSource, DataTable).Rows(grd.GetDataSourceRowIndex(grd.FocusedRowHandle))("RMS_IZLAZMPV") =
                FMDec(clSta.P29_RMS_IZLAZMPV, 2)

        End If
        ' Commits both the removal and the edited values.
        CType(GCRacun.DataSource, DataTable).AcceptChanges()
        PostaviIznosRacuna()
    End Sub

#End Region

    ''' <summary>
    ''' Single entry for quantity changes: "dodaj" adds through DodajStavku. Any other value removes
    ''' Kolicina from the focused line and ignores Sifra, Instrukcije and popustPos.
    ''' </summary>
    Private Sub InstrukcijeCallback(ByVal Sifra As String, ByVal Instrukcije As String, ByVal Dodaj_oduzmi As String,
                                    ByVal Kolicina As Decimal,
                                    ByVal popustPos As Decimal)
        If Dodaj_oduzmi = "dodaj" Then
            DodajStavku(Sifra, Instrukcije, Kolicina, popustPos)
        Else
            SkiniStavku(Kolicina)
        End If
    End Sub

    ''' <summary>
    ''' Shows the receipt total as the sum of the retail value column over all rows of the focused
    ''' view, with two decimals; an empty receipt shows zero. btnNarudzba_Click later reads this
    ''' label back as the payment amount.
    ''' </summary>
    Private Sub PostaviIznosRacuna()
        Dim grAdvGrid As ColumnView
        grAdvGrid = CType(GCRacun.FocusedView, ColumnView)
        Dim ukupanIznos As Decimal = 0
        For i As Integer = 0 To grAdvGrid.RowCount - 1
            ' The cell value is an Object added to a Decimal through implicit conversion.
            ukupanIznos += grAdvGrid.GetRowCellValue(i, advRMS_IZLAZMPV)
        Next
        lblTotalRacun.Text = FormatNumber(ukupanIznos, 2)
    End Sub

    ''' <summary>
    ''' Opens the administration dialog modally with shift, waiter and store data; it returns at
    ''' once while presretniEnterKartice is set.
    ''' </summary>
    Private Sub btnAdministracija_Click(sender As Object, e As EventArgs) Handles btnAdministracija.Click
        If presretniEnterKartice Then Return
        Using TheForm As New TouchPOSAdminForm
            TheForm.myVS = myVS
            TheForm.trenutnaSmjena = gPOSSmjena
            TheForm.KrajSmjeneNa = CShort(narudzbeNa)
            TheForm.ImeKonobara = clKonobar.Ime & " " & clKonobar.Prezime
            TheForm.drProdavnice = drProdavnica
            ' clKonobar.UserID must be a GUID string, or the Guid constructor throws.
            TheForm.konobarUserIDZaReklamiraniRN = New Guid(clKonobar.UserID)
            TheForm.SmjenaNaNivouProdavnice = CShort(drSkladPOS("POS_ENABLEGUEST"))
            ' The dialog reports its result back through AdminFormaCallback.
            TheForm.SetResponseZatvaranjeSmjeneCallback = AddressOf AdminFormaCallback
            TheForm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Any nonzero result closes the POS form; zero leaves it open.
    ''' </summary>
    Private Sub AdminFormaCallback(ByVal ulaz As Integer)
        If ulaz <> 0 Then Close()
    End Sub

    ''' <summary>
    ''' Lets the user pick a table; the choice arrives through StoloviCallBack.
    ''' </summary>
    Private Sub btnStolovi_Click(sender As Object, e As EventArgs) Handles btnStolovi.Click
        If presretniEnterKartice Then Return
        Using TheForm As New TouchStoloviForm
            TheForm.mySkladiste = GetKasa.Skladiste
            TheForm.myKasa = GetKasa.Kasa
            TheForm.myTrenutniKonobarID = clKonobar.UserID
            TheForm.SetStoCallback = AddressOf StoloviCallBack
            TheForm.ShowDialog(Me)
        End Using
    End Sub
    ''' <summary>
    ''' Stores the chosen table in brojStola and shows it on the button; for example, table 7 gives
    ''' StoTable followed by ":7".
    ''' </summary>
    Private Sub StoloviCallBack(ByVal xBrojStola As Integer)
        btnStolovi.Text = String.Format("{0}:{1}", StoTable, xBrojStola)
        brojStola = CShort(xBrojStola)
    End Sub

    ''' <summary>
    ''' Picks an order flow from a code of 0 to 3: 1 when the receipt has lines, plus 2 when the
    ''' instructions toggle is on.
    ''' </summary>
    Private Sub btnNarudzba_Click(sender As Object, e As EventArgs) Handles btnNarudzba.Click
        Dim brojStolaNarudzbe As Integer
        If presretniEnterKartice Then Return
        trenutniDelegatPrinta = DelegatPrintaEnum.Naruzdba
        Dim SelektovanaOpcijaPrint As Short = 0
        If AdvGrid.RowCount > 0 Then SelektovanaOpcijaPrint = 1
        If btnInstrukcijeChk.Checked = True Then SelektovanaOpcijaPrint += 2
        ' With no table chosen, a nonzero code and both the fast-order and full-order settings on,
        ' table 100 and fast order (3) are used without asking. Example: two lines, toggle off and
        ' no table give code 1, which becomes 3 with table 100.
        If brojStola = 0 AndAlso SelektovanaOpcijaPrint > 0 AndAlso POSKasaBrzeNarudzbe AndAlso POSKasaPuneNarudzbe Then
            brojStola = 100
            SelektovanaOpcijaPrint = 3
        End If


        ' If there is still no table, the table dialog must end with OK or nothing happens; on OK,
        ' brojStola holds the value set by StoloviCallBack.
        If brojStola = 0 Then
            Using TheForm As New TouchStoloviForm
                TheForm.mySkladiste = GetKasa.Skladiste
                TheForm.myKasa = GetKasa.Kasa
                TheForm.myTrenutniKonobarID = clKonobar.UserID
                TheForm.SetStoCallback = AddressOf StoloviCallBack
                If TheForm.ShowDialog(Me) <> DialogResult.OK Then Return
            End Using
        End If
        Select Case SelektovanaOpcijaPrint
            ' Code 0 (empty receipt, toggle off) opens payment for the whole table; cancelling
            ' keeps the table selected.
            Case 0 'Kompletan Stol
                If brojStola <> 0 Then
                    brojStolaNarudzbe = brojStola
                    Using TheForm As New TouchPlacanjeForm
                        TheForm.bJedanRacun = False
                        ' The document kind is 30 plus myVS, cast to VrsteDokumenata.
                        TheForm.myVD = CType(30 + myVS, VrsteDokumenata)
                        TheForm.myBrojStola = brojStolaNarudzbe
                        TheForm.mySkladiste = GetKasa.Skladiste
                        TheForm.myKasa = GetKasa.Kasa
                        TheForm.myNacin = 0
                        TheForm.mySirinaRacuna = SirinaFiskalnogUredjaja_F(bJeLiAB)
                        TheForm.SetPlacanjeCallback = AddressOf PlacanjeFormCallback
                        If TheForm.ShowDialog(Me) <> DialogResult.OK Then Return
                    End Using
                Else
                    WarningMessage("Za printanje kompletne narudžbe prvo odaberite stol!")
                    Return
                End If
                ' After a completed payment, the table, the button text and the toggle are reset.
                brojStola = 0
                btnStolovi.Text = StoTable
                btnInstrukcijeChk.Checked = False
            ' Code 1 saves the current lines as a table order on a background thread; the table
            ' stays selected afterwards.
            Case 1 'Nova Narudzba
                If brojStola = 0 Then Return
                brojStolaNarudzbe = brojStola
                Dim dtNP As New DataTable("NP")
                ' The default payment row gets a new header id and the amount read back from
                ' lblTotalRacun, as formatted by PostaviIznosRacuna.
                dtNP = classNaciniPlacanja.VratiDefaultNacinPlacanja(myVS)
                dtNP.Rows(0)("NP_RMZ_ID") = NewInt()
                dtNP.Rows(0)("RMZ_UPLATA") = CDbl(lblTotalRacun.Text)
                '-----Prokletstvo Snimanja
                PostaviPraznogKupca()
                ' The thread works on a copy of the grid table held in dtSnimanja, so later edits
                ' to the grid do not change what is saved.
                dtSnimanja = New DataTable("DTStavke")
                dtSnimanja = CType(GCRacun.DataSource, DataTable).Copy
                ' The lambda captures the local brojStolaNarudzbe, not the field brojStola, so
                ' clearing brojStola afterwards does not change which table is saved.
                SnimiThread = New Thread(Sub() SnimiNarudzbuStola(dtNP, brojStolaNarudzbe))
                SnimiThread.IsBackground = True
                SnimiThread.Name = "Snimanje"
                SnimiThread.Start()
                PostaviPanelRad(False)
            ' Code 2 (toggle on, empty receipt) runs the same payment dialog as code 0, then also
            ' calls PostaviPanelRad(False).
            Case 2 'Narudzba sa printanjem
                If brojStola <> 0 Then
                    brojStolaNarudzbe = brojStola
                    Using TheForm As New TouchPlacanjeForm
                        TheForm.bJedanRacun = False
                        TheForm.myVD = CType(30 + myVS, VrsteDokumenata)
                        TheForm.myBrojStola = brojStolaNarudzbe
                        TheForm.mySkladiste = GetKasa.Skladiste
                        TheForm.myKasa = GetKasa.Kasa
                        TheForm.myNacin = 0
                        TheForm.mySirinaRacuna = SirinaFiskalnogUredjaja_F(bJeLiAB)
                        TheForm.SetPlacanjeCallback = AddressOf PlacanjeFormCallback
                        If TheForm.ShowDialog(Me) <> DialogResult.OK Then Return
                    End Using
                Else
                    WarningMessage("Za printanje kompletne narudžbe prvo odaberite stol!")
                    Return
                End If
                brojStola = 0
                btnStolovi.Text = StoTable
                btnInstrukcijeChk.Checked = False
                PostaviPanelRad(False)
            ' Code 3 saves like code 1, then clears the table, toggle and customer, rebinds the
            ' grid and refreshes the total for the next order.
            Case 3 'Brza narudzba
                If brojStola = 0 Then Return
                brojStolaNarudzbe = brojStola
                Dim dtNP As New DataTable("NP")
                dtNP = classNaciniPlacanja.VratiDefaultNacinPlacanja(myVS)
                dtNP.Rows(0)("NP_RMZ_ID") = NewInt()
                dtNP.Rows(0)("RMZ_UPLATA") = CDbl(lblTotalRacun.Text)
                '-----Prokletstvo Snimanja
                PostaviPraznogKupca()
                dtSnimanja = New DataTable("DTStavke")
                dtSnimanja = CType(GCRacun.DataSource, DataTable).Copy
                SnimiThread = New Thread(Sub() SnimiNarudzbuStola(dtNP, brojStolaNarudzbe))
                SnimiThread.IsBackground = True
                SnimiThread.Name = "Snimanje"
                SnimiThread.Start()
                brojStola = 0
                btnStolovi.Text = StoTable
                btnInstrukcijeChk.Checked = False
                ' The grid is rebound while the thread may still be saving; the saved data is the
                ' dtSnimanja copy taken above.
                BindGridRacuna()
                'Ukloniti onih stotinak kupaca
                myKupac = New KupacPrimalacStrukturaPOS
                PostaviIznosRacuna()
                PostaviPanelRad(False)
        End Select
    End Sub

End Class
