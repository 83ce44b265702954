' Members of SVVozila that its other pieces use but none declares: the designer part that builds the
' controls its fields name (no designer file came with the form).
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class SVVozila

    ''' <summary>
    ''' Builds the screen: the vehicle grid (GControl) with the buttons and options under it, and the
    ''' edit panel (PNL, shown over the grid by LockPanel) with its tabs: the basic fields and the
    ''' editable lists of plates, engines, owners, drivers and the service history. The lists' column
    ''' Tags are what Snimi reads: plate number required (0), dates filled with today (1), engine
    ''' number and driver name required (2), the engine kind filled with "." (0).
    ''' </summary>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.SuspendLayout()

        '-- the vehicle list
        colAUT_ID = Kolona("colAUT_ID", "AUT_ID", -1)
        colAUT_SASIJA = Kolona("colAUT_SASIJA", "AUT_SASIJA", 0)
        colTREN_TABLICA = Kolona("colTREN_TABLICA", "TREN_TABLICA", 1)
        colMODEL = Kolona("colMODEL", "MODEL", 2)
        colOBLIK = Kolona("colOBLIK", "OBLIK", 3)
        colVRSTA = Kolona("colVRSTA", "VRSTA", 4)
        colTREN_MOTOR = Kolona("colTREN_MOTOR", "TREN_MOTOR", 5)
        colTREN_VLASNIK = Kolona("colTREN_VLASNIK", "TREN_VLASNIK", 6)
        colTREN_VOZAC = Kolona("colTREN_VOZAC", "VOZAC", 7)
        colAUT_GODINAPROIZVODNJE = Kolona("colAUT_GODINAPROIZVODNJE", "AUT_GODINAPROIZVODNJE", 8)
        colAUT_KUBIKAZA = Kolona("colAUT_KUBIKAZA", "AUT_KUBIKAZA", 9)
        colAUT_SNAGA = Kolona("colAUT_SNAGA", "AUT_SNAGA", 10)
        colAUT_BOJA = Kolona("colAUT_BOJA", "AUT_BOJA", 11)
        colAUT_MJESTAZASJEDENJE = Kolona("colAUT_MJESTAZASJEDENJE", "AUT_MJESTAZASJEDENJE", 12)
        colAUT_SERVISNAKNJIZICA = Kolona("colAUT_SERVISNAKNJIZICA", "AUT_SERVISNAKNJIZICA", 13)
        colAUT_KOMENTAR = Kolona("colAUT_KOMENTAR", "AUT_KOMENTAR", 14)
        GControl = New GridControl()
        GView = New GridView()
        Mreza(GControl, GView, "GControl", "GView", False, colAUT_ID, colAUT_SASIJA, colTREN_TABLICA, colMODEL, colOBLIK, colVRSTA,
              colTREN_MOTOR, colTREN_VLASNIK, colTREN_VOZAC, colAUT_GODINAPROIZVODNJE, colAUT_KUBIKAZA, colAUT_SNAGA, colAUT_BOJA,
              colAUT_MJESTAZASJEDENJE, colAUT_SERVISNAKNJIZICA, colAUT_KOMENTAR)
        GControl.Dock = DockStyle.None
        GControl.Location = New Point(9, 85)
        GControl.Size = New Size(766, 440)
        GControl.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

        PictureEdit1 = New PictureEdit With {.Name = "PictureEdit1", .Location = New Point(9, 9), .Size = New Size(64, 64), .TabStop = False}
        lblTIP = New LabelControl With {.Name = "lblTIP", .Location = New Point(85, 30), .AutoSizeMode = LabelAutoSizeMode.Horizontal}
        cboOpcije = New LookUpEdit With {.Name = "cboOpcije", .Location = New Point(575, 50), .Size = New Size(200, 20),
                                         .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
        btnNovi = Dugme("btnNovi", 9)
        btnIzmjeni = Dugme("btnIzmjeni", 95)
        btnBrisi = Dugme("btnBrisi", 181)
        btnIzlaz = Dugme("btnIzlaz", 695)
        btnIzlaz.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnPrintaj = New DropDownButton With {.Name = "btnPrintaj", .Location = New Point(595, 535), .Size = New Size(94, 24),
                                              .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}

        '-- the edit panel
        PNL = New DevExpress.XtraTab.XtraTabControl With {.Name = "PNL", .Location = New Point(9, 85), .Size = New Size(766, 440), .Visible = False,
                                                           .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
        Tab_Osnovno = Stranica("Tab_Osnovno")
        tab_Talice = Stranica("tab_Talice")
        tab_motor = Stranica("tab_motor")
        tab_vlasnik = Stranica("tab_vlasnik")
        tab_vozaci = Stranica("tab_vozaci")
        tab_historija = Stranica("tab_historija")
        PNL.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Tab_Osnovno, tab_Talice, tab_motor, tab_vlasnik, tab_vozaci, tab_historija})

        lblSasija = Natpis("lblSasija", 15, 0) : txtSasija = Polje(Of TextEdit)("txtSasija", 15, 0)
        lblMarka = Natpis("lblMarka", 15, 1) : cboMarka = Polje(Of LookUpEdit)("cboMarka", 15, 1)
        lblOblik = Natpis("lblOblik", 15, 2) : cboOblik = Polje(Of LookUpEdit)("cboOblik", 15, 2)
        lblVrsta = Natpis("lblVrsta", 15, 3) : cboVrsta = Polje(Of LookUpEdit)("cboVrsta", 15, 3)
        lblGodina = Natpis("lblGodina", 15, 4) : txtGodina = Polje(Of TextEdit)("txtGodina", 15, 4)
        lblKubikaza = Natpis("lblKubikaza", 15, 5) : txtKubikaza = Polje(Of TextEdit)("txtKubikaza", 15, 5)
        lblSnaga = Natpis("lblSnaga", 15, 6) : txtSnaga = Polje(Of TextEdit)("txtSnaga", 15, 6)
        lblBoja = Natpis("lblBoja", 380, 0) : txtBoja = Polje(Of TextEdit)("txtBoja", 380, 0)
        lblSjedenje = Natpis("lblSjedenje", 380, 1) : txtSjedenje = Polje(Of TextEdit)("txtSjedenje", 380, 1)
        lblServisna = Natpis("lblServisna", 380, 2) : txtServisna = Polje(Of TextEdit)("txtServisna", 380, 2)
        lblGarancija = Natpis("lblGarancija", 380, 3) : txtGarancija = Polje(Of TextEdit)("txtGarancija", 380, 3)
        lblDatumProdaje = Natpis("lblDatumProdaje", 380, 4) : txtDatumProdaje = Polje(Of DateEdit)("txtDatumProdaje", 380, 4)
        lblKomentar = Natpis("lblKomentar", 380, 5) : txtKomentar = Polje(Of TextEdit)("txtKomentar", 380, 5)
        Tab_Osnovno.Controls.AddRange(New Control() {lblSasija, txtSasija, lblMarka, cboMarka, lblOblik, cboOblik, lblVrsta, cboVrsta,
                                                     lblGodina, txtGodina, lblKubikaza, txtKubikaza, lblSnaga, txtSnaga, lblBoja, txtBoja,
                                                     lblSjedenje, txtSjedenje, lblServisna, txtServisna, lblGarancija, txtGarancija,
                                                     lblDatumProdaje, txtDatumProdaje, lblKomentar, txtKomentar})

        colTA_BROJTABLICE = Kolona("colTA_BROJTABLICE", "TA_BROJTABLICE", 0, 0)
        colTA_DATUM = Kolona("colTA_DATUM", "TA_DATUM", 1, 1)
        GCTablice = New GridControl() : GVTablice = New GridView()
        Mreza(GCTablice, GVTablice, "GCTablice", "GVTablice", True, colTA_BROJTABLICE, colTA_DATUM)
        tab_Talice.Controls.Add(GCTablice)

        colMOT_BROJMOTORA = Kolona("colMOT_BROJMOTORA", "MOT_BROJMOTORA", 0, 2)
        colMOT_DATUMUGRADNJE = Kolona("colMOT_DATUMUGRADNJE", "MOT_DATUMUGRADNJE", 1, 1)
        colMOT_VRSTAMOTORA = Kolona("colMOT_VRSTAMOTORA", "MOT_VRSTAMOTORA", 2, 0)
        GCMotor = New GridControl() : GVMotor = New GridView()
        Mreza(GCMotor, GVMotor, "GCMotor", "GVMotor", True, colMOT_BROJMOTORA, colMOT_DATUMUGRADNJE, colMOT_VRSTAMOTORA)
        tab_motor.Controls.Add(GCMotor)

        ' The owner column shows the partner's name through repVlasnik (filled by the form).
        repVlasnik = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit With {.Name = "repVlasnik"}
        colVL_PARTNERID = Kolona("colVL_PARTNERID", "VL_PARTNERID", 0)
        colVL_PARTNERID.ColumnEdit = repVlasnik
        colVL_DATUM = Kolona("colVL_DATUM", "VL_DATUM", 1)
        GCVlasnici = New GridControl() : GVVlasnici = New GridView()
        GCVlasnici.RepositoryItems.Add(repVlasnik)
        Mreza(GCVlasnici, GVVlasnici, "GCVlasnici", "GVVlasnici", True, colVL_PARTNERID, colVL_DATUM)
        tab_vlasnik.Controls.Add(GCVlasnici)

        colVO_IME = Kolona("colVO_IME", "VO_IME", 0, 2)
        colVO_JMBG = Kolona("colVO_JMBG", "VO_JMBG", 1, 0)
        colVO_ADRESA = Kolona("colVO_ADRESA", "VO_ADRESA", 2, 0)
        colVO_TELEFON = Kolona("colVO_TELEFON", "VO_TELEFON", 3, 0)
        colVO_NAPOMENA = Kolona("colVO_NAPOMENA", "VO_NAPOMENA", 4, 0)
        GCVozaci = New GridControl() : GVVozaci = New GridView()
        Mreza(GCVozaci, GVVozaci, "GCVozaci", "GVVozaci", True, colVO_IME, colVO_JMBG, colVO_ADRESA, colVO_TELEFON, colVO_NAPOMENA)
        tab_vozaci.Controls.Add(GCVozaci)

        ' The history: two read-only lists one over the other; GCHistorija is also what the history
        ' print (PrintableComponentLink2) prints.
        colHI_DATUM = Kolona("colHI_DATUM", "HI_DATUM", 0)
        colHI_KM = Kolona("colHI_KM", "HI_KM", 1)
        colHI_SIFRA = Kolona("colHI_SIFRA", "HI_SIFRA", 2)
        colHI_IDSERVISER = Kolona("colHI_IDSERVISER", "HI_IDSERVISER", 3)
        GCHistorija = New GridControl() : GVHistorija = New GridView()
        Mreza(GCHistorija, GVHistorija, "GCHistorija", "GVHistorija", False, colHI_DATUM, colHI_KM, colHI_SIFRA, colHI_IDSERVISER)
        colHI_DATUM2 = Kolona("colHI_DATUM2", "HI_DATUM", 0)
        colHI_KM2 = Kolona("colHI_KM2", "HI_KM", 1)
        colHI_SIFRA2 = Kolona("colHI_SIFRA2", "HI_SIFRA", 2)
        colHI_IDSERVISER2 = Kolona("colHI_IDSERVISER2", "HI_IDSERVISER", 3)
        GCHistorija2 = New GridControl() : GVHistorija2 = New GridView()
        Mreza(GCHistorija2, GVHistorija2, "GCHistorija2", "GVHistorija2", False, colHI_DATUM2, colHI_KM2, colHI_SIFRA2, colHI_IDSERVISER2)
        GCHistorija.Dock = DockStyle.Top
        GCHistorija.Height = 200
        tab_historija.Controls.Add(GCHistorija2)
        tab_historija.Controls.Add(GCHistorija)

        '-- printing: the list (link 1) and the history (link 2), and the print button's menu
        PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(components)
        PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(components) With {.Component = GControl, .PrintingSystemBase = PrintGControl}
        PrintableComponentLink2 = New DevExpress.XtraPrinting.PrintableComponentLink(components) With {.Component = GCHistorija, .PrintingSystemBase = PrintGControl}
        PrintGControl.Links.AddRange(New Object() {PrintableComponentLink1, PrintableComponentLink2})

        BarManager1 = New DevExpress.XtraBars.BarManager(components)
        barDockControlTop = New DevExpress.XtraBars.BarDockControl With {.Name = "barDockControlTop", .Dock = DockStyle.Top, .Manager = BarManager1, .Height = 0}
        barDockControlBottom = New DevExpress.XtraBars.BarDockControl With {.Name = "barDockControlBottom", .Dock = DockStyle.Bottom, .Manager = BarManager1, .Height = 0}
        barDockControlLeft = New DevExpress.XtraBars.BarDockControl With {.Name = "barDockControlLeft", .Dock = DockStyle.Left, .Manager = BarManager1, .Width = 0}
        barDockControlRight = New DevExpress.XtraBars.BarDockControl With {.Name = "barDockControlRight", .Dock = DockStyle.Right, .Manager = BarManager1, .Width = 0}
        BarManager1.DockControls.Add(barDockControlTop)
        BarManager1.DockControls.Add(barDockControlBottom)
        BarManager1.DockControls.Add(barDockControlLeft)
        BarManager1.DockControls.Add(barDockControlRight)
        BarManager1.Form = Me
        PopUpPrint_Historija = New DevExpress.XtraBars.BarButtonItem With {.Name = "PopUpPrint_Historija"}
        BarManager1.Items.Add(PopUpPrint_Historija)
        PopUpPrint = New DevExpress.XtraBars.PopupMenu(components) With {.Name = "PopUpPrint", .Manager = BarManager1}
        PopUpPrint.ItemLinks.Add(PopUpPrint_Historija)
        btnPrintaj.DropDownControl = PopUpPrint

        '-- the form
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(784, 568)
        Me.MinimumSize = New Size(640, 480)
        Me.Name = "SVVozila"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Controls.AddRange(New Control() {PNL, GControl, PictureEdit1, lblTIP, cboOpcije, btnNovi, btnIzmjeni, btnBrisi, btnPrintaj, btnIzlaz,
                                            barDockControlLeft, barDockControlRight, barDockControlBottom, barDockControlTop})
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>A list column: its field, its place (below 0 hidden) and the Tag Snimi reads.</summary>
    Private Shared Function Kolona(ByVal ime As String, ByVal polje As String, ByVal mjesto As Integer, Optional ByVal oznaka As Object = Nothing) As GridColumn
        ' A negative place hides the column but keeps its field bound, as with colAUT_ID at -1. An
        ' omitted oznaka leaves Tag as Nothing, which Snimi's late-bound Tag = 0 test counts as 0.
        Return New GridColumn With {.Name = ime, .FieldName = polje, .Visible = mjesto >= 0, .VisibleIndex = mjesto, .Tag = oznaka}
    End Function

    ''' <summary>A grid with its one view and columns, filling its parent; editable lists take new rows at the bottom.</summary>
    Private Shared Sub Mreza(ByVal gc As GridControl, ByVal gv As GridView, ByVal imeMreze As String, ByVal imePogleda As String, ByVal zaUnos As Boolean, ByVal ParamArray kolone As GridColumn())
        gc.Name = imeMreze
        gc.Dock = DockStyle.Fill
        ' The view is set as MainView and also added to ViewCollection, and gv.GridControl points
        ' back to gc, so grid and view are linked both ways.
        gc.MainView = gv
        gc.ViewCollection.Add(gv)
        gv.Name = imePogleda
        gv.GridControl = gc
        gv.Columns.AddRange(kolone)
        gv.OptionsView.ShowGroupPanel = False
        ' Only the child lists (zaUnos True) can be edited. The vehicle list and both history
        ' lists stay read-only.
        gv.OptionsBehavior.Editable = zaUnos
        If zaUnos Then gv.OptionsView.NewItemRowPosition = NewItemRowPosition.Bottom
    End Sub

    Private Shared Function Dugme(ByVal ime As String, ByVal lijevo As Integer) As SimpleButton
        ' Every button sits on the bottom row at y 535 and is 80 wide. The callers' left edges 9,
        ' 95 and 181 leave a 6 px gap between them.
        Return New SimpleButton With {.Name = ime, .Location = New Point(lijevo, 535), .Size = New Size(80, 24), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left}
    End Function

    Private Shared Function Stranica(ByVal ime As String) As DevExpress.XtraTab.XtraTabPage
        Return New DevExpress.XtraTab.XtraTabPage With {.Name = ime}
    End Function

    ''' <summary>A caption of the basic tab, in column x, row red (30 px apart).</summary>
    Private Shared Function Natpis(ByVal ime As String, ByVal x As Integer, ByVal red As Integer) As LabelControl
        ' Rows are 30 px apart from y 18, so red 4 puts lblGodina at (15, 138).
        Return New LabelControl With {.Name = ime, .Location = New Point(x, 18 + 30 * red)}
    End Function

    ''' <summary>An editor of the basic tab, right of its caption.</summary>
    Private Shared Function Polje(Of T As {Control, New})(ByVal ime As String, ByVal x As Integer, ByVal red As Integer) As T
        ' The editor sits 130 px right of its caption and 3 px higher. For red 4 and x 15,
        ' txtGodina lands at (145, 135).
        Return New T With {.Name = ime, .Location = New Point(x + 130, 15 + 30 * red), .Size = New Size(200, 20)}
    End Function

End Class
