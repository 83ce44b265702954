' Drives the article list form: a grid of articles that switches to an edit panel for adding or
' changing one article, then switches back. Novi and Izmjeni fill the panel, either with defaults
' or with values loaded into a new classArtikal, and call LockBasicWindow(True). While the panel
' is shown, btnPrintaj saves through Snimi and btnIzlaz cancels instead of printing and closing.
' The methods share form state: isLockedWindow, isNew, cArtikal, bDiraoBarkodove, myRowIndex and
' the DTArt table behind dvMain. When VrstaPoziva is not 0, Enter or a double-click hands the
' focused article to a caller's callback through Prenesi instead of opening it for editing.
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList
Imports System.Threading
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid

Partial Public Class ArtikliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets bDiraoBarkodove so that cancelling a new article later deletes the barcodes stored
    ''' under its code, then replaces the article's collection and queues background work.
    ''' </summary>
    Private Sub OsvjeziBarKodove(kolekcijaBarKodova As colArtikalBarKodovi)
        bDiraoBarkodove = True
        cArtikal.BarKodovi = kolekcijaBarKodova
        ' The queued call runs on a thread-pool thread, so this method returns before it finishes;
        ' the constant 2 travels as the boxed state object and is unboxed with CInt.
        ThreadPool.QueueUserWorkItem(Sub(a) classArtikal.QueueArtikalBarkodovi(CInt(a)), 2)
    End Sub

    Private Sub btnNovi_Click(sender As System.Object, e As System.EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As System.Object, e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click
        ' While the edit panel is shown, LockBasicWindow has relabelled this button, and it saves
        ' the article instead of printing.
        If isLockedWindow Then
            Snimi(False)
            Exit Sub
        End If
        Printaj()
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        If isLockedWindow Then
            ' Only a new article loses its barcodes on cancel, and only if they were touched,
            ' because they may already have been written under the typed code; an existing article
            ' keeps them.
            If bDiraoBarkodove AndAlso isNew Then classArtikalBarkodovi.BrisiSveBarkodoveArtikla(txtSifra.Text)
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub ceAktivno_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ceAktivno.KeyPress
        ' Enter (code 13) in the checkbox moves focus to the next control as Tab would, and
        ' Handled suppresses the default key handling.
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each lookup binds to a source with VM and DM columns, stores VM and shows only the DM
    ''' column, 200 pixels wide.
    ''' </summary>
    Private Sub PopulateLookUpGrupe()
        LookUpGrupa.Properties.DataSource = classArtikliKategorije.PopulateLookUpGrupeKat(False)
        LookUpGrupa.Properties.ValueMember = "VM"
        LookUpGrupa.Properties.DisplayMember = "DM"
        Dim lColumn As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookUpGrupa.Properties.Columns.Add(lColumn)
    End Sub

    Private Sub PopulateLookUpDrzave()
        LookUpDrzavaPorijekla.Properties.DataSource = classDrzaveKantoniOpcine.PopulateLookUpDrzave()
        LookUpDrzavaPorijekla.Properties.ValueMember = "VM"
        LookUpDrzavaPorijekla.Properties.DisplayMember = "DM"
        Dim lColumn As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookUpDrzavaPorijekla.Properties.Columns.Add(lColumn)
    End Sub

    Private Sub PopulateLookUpTarife()
        LookUpTarifa.Properties.DataSource = classTarife.PopulateLookUpTarife()
        LookUpTarifa.Properties.ValueMember = "VM"
        LookUpTarifa.Properties.DisplayMember = "DM"
        Dim lColumn As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookUpTarifa.Properties.Columns.Add(lColumn)
    End Sub

    ''' <summary>
    ''' Disposes the previous table, reloads it, and rebinds the grid through a fresh DataView so
    ''' the filter and the row count in the title stay current.
    ''' </summary>
    Private Sub PopulateGrid()
        SetHourGlass(True)
        If DTArt IsNot Nothing Then
            DTArt.Clear()
            DTArt.Dispose()
        End If
        DTArt = classArtikal.PopulateGridSifrarnikaLINQ()
        ' If the load returns a table without ART_SIFRA, an empty copy of the cached schema plus a
        ' BARKODOVI column is used, so the grid and the primary key below still find their
        ' columns.
        If DTArt.Columns.Contains("ART_SIFRA") = False Then
            DTArt = classArtikal.cacheArtikli.Clone()
            DTArt.Columns.Add("BARKODOVI", GetType(String))
        End If
        ' The key on ART_SIFRA lets Brisi locate the deleted row with Rows.Find; setting it fails
        ' if the table holds duplicate codes.
        DTArt.PrimaryKey = New System.Data.DataColumn() {DTArt.Columns("ART_SIFRA")}
        dvMain = New DataView(DTArt)
        If classArtikal.cacheArtikli.Rows.Count > 0 Then
            ' The saved filter is applied only when the article cache has rows. For example, if
            ' 120 rows pass it, the title becomes myTitle followed by " (120)".
            dvMain.RowFilter = myFilter
        Else
            dvMain.RowFilter = ""
        End If
        GControl.DataSource = dvMain
        Me.Text = myTitle & " (" & dvMain.Count & ")"
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    Private Sub PopulateGridSkladista()
        ' The new DataSet is replaced at once by the returned one; when that is Nothing the grid
        ' is cleared, otherwise only its first table is shown.
        Dim DS As New DataSet("Sklad")
        DS = classSklad.PopulateGridSkladZaArtikle(GetUser.UserID, False)
        If DS IsNot Nothing Then
            GCSklad.DataSource = DS.Tables(0).DefaultView
        Else
            GCSklad.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Enter opens the focused article in normal mode (VrstaPoziva 0) or returns it in picker mode;
    ''' Delete goes through the same guarded Brisi as the button.
    ''' </summary>
    Private Sub GView_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If VrstaPoziva = 0 Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click counts, and negative row handles (rows that are not data rows)
        ' are ignored.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle < 0 Then Exit Sub
            If VrstaPoziva = 0 Then
                Izmjeni()
            Else
                Prenesi()
            End If
        End If
    End Sub

    ''' <summary>
    ''' True hides the grid and option combo, shows the panel on its first tab and relabels the
    ''' print and exit buttons; False restores the list. isNew must already be set, since it decides
    ''' whether focus returns to btnNovi or to the grid.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            lblTIP.Text = myTip2
            PNL.Location = New Point(10, 12)
            GControl.Visible = False
            PNL.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
            cboOpcije.Visible = False
            TabbedControlGroup1.SelectedTabPageIndex = 0
        Else
            isLockedWindow = False
            lblTIP.Text = myTip
            GControl.Visible = True
            PNL.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            cboOpcije.Visible = True
            If isNew Then
                btnNovi.Focus()
            Else
                GControl.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets every panel field to its new-article default: packing 1, zero quantities with fixed
    ''' decimals, type artMaterijal, active checked and _OldAktivno matching it.
    ''' </summary>
    Private Sub ClearFields()
        txtSifra.Text = String.Empty
        txtNaziv.Text = String.Empty
        txtNaziv2.Text = String.Empty
        txtHTMLOPIS.EditValue = Nothing
        txtKatBr.Text = String.Empty
        txtJM.Text = String.Empty
        LookUpGrupa.EditValue = Nothing
        LookUpDrzavaPorijekla.EditValue = Nothing
        LookUpTarifa.EditValue = Nothing
        txtProizvodjac.Text = String.Empty
        txtUvoznik.Text = String.Empty
        txtGarancija.Text = String.Empty
        txtInstrukcije.Text = String.Empty
        mruZamjenski.Text = String.Empty
        txtPakovanje.Text = FormatNumber(1, 0)
        ceMasaBruto.Text = FormatNumber(0, 5)
        ceMasaNeto.Text = FormatNumber(0, 5)
        ceZapremina.Text = FormatNumber(0, 3)
        ceTrosarina.Text = FormatNumber(0, 5)
        ceKalo.Text = FormatNumber(0, 3)
        ceAmbalazaCijena.Text = FormatNumber(0, 3)
        ' Format(0, "0") yields "0", the integer display used for capacity.
        ceAmbalazaKapacitet.Text = Format(0, CStr(0))
        MRUMarka.Text = String.Empty
        MRURang.Text = String.Empty
        mruBrend.Text = String.Empty
        txtOrigBroj.Text = String.Empty
        RGVrsta.EditValue = artMaterijal
        lbnProizvodjac.Text = String.Empty
        lbnUvoznik.Text = String.Empty
        ceAktivno.Checked = True
        _OldAktivno = True
        ' The service combos get defaults, index 2 and index 0, only when GL_REAL is positive;
        ' otherwise they are left unchanged.
        If GL_REAL > 0 Then
            ComboGrupaUsluge.SelectedIndex = 2
            ComboVrstaUslugeReal.SelectedIndex = 0
        End If
        imgArtikal.Image = Nothing
        ' The registration date defaults to today's short date string.
        myDatumPrijave = FormatDateTime(Now, DateFormat.ShortDate)
        txtDaniTrajanja.Text = FormatNumber(0, 0)
        txtKontoPrihoda.Text = String.Empty
        lbnKontoPrihoda.Text = String.Empty
        imgArtikal.Properties.NullText = LR(2073, -1)
        txtCarinskaTarifa.Text = String.Empty
        lbnCarinskaTarifa.Text = String.Empty
        txtFZO.Text = String.Empty
        txtTekDok.Text = String.Empty
        Artilkli_Doc_PopulateDG(True)
    End Sub

    ''' <summary>
    ''' Maps the displayed type text back to its constant by comparing it with the LR(346), LR(347)
    ''' and LR(348) strings; any other text falls back to artMaterijal.
    ''' </summary>
    Private Sub Prenesi()
        If GView.FocusedRowHandle >= 0 Then
            Dim lNaziv As String
            Dim lVrsta As Short
            Dim lSifra As String
            lNaziv = GView.GetRowCellValue(GView.FocusedRowHandle, colART_NAZIV).ToString
            Dim tmp As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_VRSTA).ToString
            If tmp = LR(346, -1) Then
                lVrsta = artMaterijal
            ElseIf tmp = LR(347, -1) Then
                lVrsta = artUsluga
            ElseIf tmp = LR(348, -1) Then
                lVrsta = artPosebneUsluge
            Else
                lVrsta = artMaterijal
            End If
            lSifra = GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA).ToString
            If _SetArtikalCallBack IsNot Nothing Then
                _SetArtikalCallBack(lSifra, lNaziv, lVrsta)
                ' The result is set only when a callback exists; on a form shown with ShowDialog,
                ' setting DialogResult closes it.
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Enabled check gives keyboard and button the same rule. The panel is locked and cleared
    ''' before the proposed next code is written into txtSifra, which stays editable only for new
    ''' articles.
    ''' </summary>
    Private Sub Novi()
        If btnNovi.Enabled = False Then Exit Sub
        btnZamjeniSifru.Enabled = False
        btnPreuzmiZadnji.Enabled = True
        ' Taking over the previous article is offered only when CopyHash holds copied values.
        If CopyHash Is Nothing Then btnPreuzmiZadnji.Enabled = False
        LockBasicWindow(True)
        ClearFields()
        txtSifra.Text = classArtikal.DajSljedeciBroj()
        txtSifra.Enabled = True
        txtSifra.Select()
        txtSifra.Focus()
        isNew = True
        Skladista.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LayoutDokumentacija.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        GCSklad.Visible = True
        ' A fresh classArtikal and cleared flags mean nothing from an earlier edit carries into
        ' the new article.
        cArtikal = New classArtikal
        myRowIndex = 0
        bSlikaPromjenjena = False
        bDiraoBarkodove = False
    End Sub

    ''' <summary>
    ''' Clears the panel, then loads the focused article by code into a new classArtikal and copies
    ''' its properties into the controls. The code field is disabled while editing, and a separate
    ''' button handles code replacement.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = False Then Exit Sub
        If GView.FocusedRowHandle < 0 Then Exit Sub
        btnZamjeniSifru.Enabled = True
        btnPreuzmiZadnji.Enabled = False
        ClearFields()
        bSlikaPromjenjena = False
        GCSklad.Visible = False
        Skladista.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        ' GetRowCellValue returns Object, which is converted implicitly to String here.
        Dim lSifra As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA)
        txtSifra.Text = lSifra
        RefreshSlikaThreadStart(txtSifra.Text)
        LayoutDokumentacija.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Artilkli_Doc_PopulateDG(False)
        LockBasicWindow(True)
        cArtikal = New classArtikal(lSifra)
        With cArtikal
            txtNaziv.Text = .Naziv
            txtNaziv2.Text = .Naziv2
            txtHTMLOPIS.EditValue = .HTMLOpis
            txtKatBr.Text = .KatBr
            txtJM.Text = .JM
            LookUpTarifa.EditValue = .Tarifa
            LookUpGrupa.EditValue = .Grupa
            txtProizvodjac.Text = .ProizvId
            txtUvoznik.Text = .Uvoznik
            txtGarancija.Text = .Garancija
            LookUpDrzavaPorijekla.EditValue = .ZemljaPorijekla
            txtPakovanje.Text = FormatNumber(.Pakovanje, 0)
            ceMasaNeto.Text = FormatNumber(.MasaNeto, 5)
            ceMasaBruto.Text = FormatNumber(.MasaBruto, 5)
            ceZapremina.Text = FormatNumber(.Zapremina, 3)
            ceTrosarina.Text = FormatNumber(.Trosarina, 5)
            ceKalo.Text = FormatNumber(.KaloPosto, 3)
            RGVrsta.EditValue = .Vrsta
            ceAktivno.Checked = .Aktivno
            _OldAktivno = .Aktivno
            txtDaniTrajanja.Text = .DaniTrajanja
            myDatumPrijave = MinDatumToNothing(.DatumPrijave)
            txtKontoPrihoda.Text = .UslugePrihod
            mruZamjenski.Text = .Zamjenski
            txtInstrukcije.Text = .Instrukcije
            txtOrigBroj.Text = .OrgBroj
            MRUMarka.Text = .Marka
            MRURang.Text = .Rang
            mruBrend.Text = .Brend
            txtCarinskaTarifa.Text = .CarinskaTarifa
            txtFZO.Text = .FZO
            txtTekDok.Text = .TekDok
            If GL_REAL > 0 Then
                ComboGrupaUsluge.SelectedIndex = .GrupaUslugeReal
                ComboVrstaUslugeReal.SelectedIndex = .VrstaUslugeReal
            End If
        End With
        ' The LostFocus handlers are called directly, with Nothing as event arguments, only for
        ' fields that hold a value, and the income account only for artUsluga articles.
        If Not txtProizvodjac.Text = "" Then txtProizvodjac_LostFocus(txtProizvodjac, Nothing)
        If Not txtUvoznik.Text = "" Then txtUvoznik_LostFocus(txtUvoznik, Nothing)
        If RGVrsta.EditValue = artUsluga Then txtKontoPrihoda_LostFocus(txtKontoPrihoda, Nothing)
        If Not String.IsNullOrEmpty(txtCarinskaTarifa.Text) Then txtCarinskaTarifa_LostFocus(txtCarinskaTarifa, Nothing)
        ' The focused row is remembered so later steps can return to the same grid position.
        myRowIndex = GView.FocusedRowHandle
        txtSifra.Enabled = False
        txtNaziv.Select()
        txtNaziv.Focus()
        isNew = False
        bDiraoBarkodove = False
    End Sub

    Private Sub Printaj()
        Dim Title As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Title = Me.Text
        Dim Copyright As String = My.Application.Info.Copyright
        ' XtraPrinting replaces this placeholder text with the page number and page count on each
        ' page.
        Dim Pages As String = "[Page # of Pages #]"
        ' The user label is the first name plus the surname's initial, so Ime "A" and Prezime
        ' "Bcd" give "A B. ", with the current date and time added when the firm prints dates on
        ' documents.
        Dim User As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            User = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & CStr(Now)
        Else
            User = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        ' The header content is cleared so that only the area drawn in CreateReportHeaderArea
        ' appears; CreateDocument raises that event before the ribbon preview opens.
        Dim phf As PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()
        phf.Footer.Content.AddRange(New String() {Copyright, Pages, User})
        PrintableComponent1.CreateDocument()
        PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub PrintableComponent1_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        ' The title is centred in a box that starts a quarter of the page width plus 40 and is
        ' half the width wide; on an 800-unit page that is x=240, width 400.
        Dim textH As TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        textH.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textH.StringFormat = New BrickStringFormat(StringAlignment.Center)

        ' The firm name is drawn left-aligned in a 150 by 25 box at the top-left corner.
        Dim textF As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        textF.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        textF.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

    ''' <summary>
    ''' Asks for confirmation and reads the answer from the global gYesNo; each GoTo to kraj skips
    ''' the deletion with bObrisano still False.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled = False Then Exit Sub
        Dim lSifra As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA)
        myRowIndex = 0
        Dim bObrisano As Boolean = False
        If lSifra = "" Then GoTo kraj
        ShowYesNo(LR(2362, -1) & " " & lSifra & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colART_NAZIV), "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then GoTo kraj
        myRowIndex = GView.FocusedRowHandle
        bObrisano = classArtikal.Brisi(lSifra)
kraj:
        If bObrisano Then
            ' The deleted row is also removed from DTArt through the primary key, so the DataView
            ' drops it without reloading the grid.
            Dim dRow As System.Data.DataRow = DTArt.Rows.Find(lSifra)
            If dRow IsNot Nothing Then DTArt.Rows.Remove(dRow)
            ' Focus moves to the row above the deleted one, so index 5 becomes 4; when the first
            ' row (index 0) is deleted, no row is reselected.
            If myRowIndex > 0 And GView.RowCount > 0 Then
                GView.SelectRow(myRowIndex - 1)
                GView.FocusedRowHandle = myRowIndex - 1
            End If
        End If
    End Sub
End Class
