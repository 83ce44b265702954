' Runs the part D screens and reports in-process against a CloudServer that the ScreensDServer
' fixture starts over a temp folder of seeded DataSet XML files. The fixture takes its port from
' the address the program itself builds, so the two cannot drift apart. Families whose requests
' send parameters are seeded in a subfolder named after the company key, the rest at the folder's
' root. Each test drives a screen's public members, or a report's constructor, and checks the
' table it returns, the grid it binds, or the controls the report lays out. The CSV tests also
' answer the screen's modal windows while they are open.
Imports System.IO
Imports LineWin
Imports System.Windows.Forms

' The screens of part D (document manager, travel orders, vehicle service, CRM, tools, reports), each
' through its own code against the stand-in cloud server (stubs/CloudServer) on the address of app.config
' (127.0.0.1:8733 by default). What a read gives back is seeded as DataSet XML per operation family, or worked out by the
' server from what the program saved; saves go through the screen (or the program's own classes) and are read back
' through it. The server listens on the port of the address the program calls (modPomocneFunkcije.CloudBaseAddress).
Public Class ScreensDServer
    Implements IDisposable

    ''' <summary>
    ''' The company key copied into gFirmaGUID and used as the name of the subfolder that SjemeFirme
    ''' fills.
    ''' </summary>
    Public Const Firma As String = "7d0c4e1a92b34f6a8e5b1c2d3f4a5b6c"
    ''' <summary>
    ''' Created and started in the constructor over the seed folder, stopped in Dispose.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server
    Private ReadOnly seed As String

    Public Sub New()
        ' The GUID suffix gives each fixture instance its own folder.
        seed = Path.Combine(Path.GetTempPath(), "scrD-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(seed)
        ' Naziv and Ekstenzija are separate columns here, yet the upload screen shows "sken1.pdf",
        ' so the screen joins them. The folder listing feeds the upload screen; the index listing
        ' below feeds the document manager.
        Sjeme("ListByIndexTableByFolder", T("Dokumenti", {"ID", "Naziv", "Ekstenzija", "Opis", "Velicina"}, {1, "sken1", ".pdf", "Sken", 2048}))
        Sjeme("ListByIndexTable", T("Dokumenti", {"ID", "Naziv", "Ekstenzija", "Opis", "Velicina"}, {7, "ugovor", ".pdf", "Ugovor", 1024}))
        ' One service order header and one item, which SVNaloziForm shows in its header and item
        ' grids.
        Sjeme("Nalozi_Zag", T("Zaglavlja", {"SEZ_ID", "SEZ_BROJ", "SEZ_DATUM", "SEZ_PARTNERID", "KUPAC", "AUTO", "SEZ_VOZAC", "SERVISER"},
              {3, "RN-3", New Date(2026, 12, 2), "P-1", "Kupac d.o.o.", "Golf A12-K-345", "Ana Anic", "Majstor"}))
        Sjeme("Nalozi_Sta", T("Stavke", {"SES_ID", "SES_SIFRA", "ART_NAZIV", "ART_JM", "SES_KOL", "SES_SERBR", "VRSTASERVISA", "SES_IZDATNICA"},
              {11, "FILT-1", "Filter ulja", "kom", 1D, "", "1", "0"}))
        ' RAZLIKA is seeded as 50, the due 100 less the paid 50, and the repayment plan test reads
        ' it back unchanged.
        Sjeme("Fakture_OP_Manager", T("Otplate", {"FAKTURA", "DATUM", "KUPAC", "PRIMALAC", "DATDOSP", "BRRATE", "IZNOS", "DOSPJELO", "PLACENO", "RAZLIKA"},
              {"F-12", New Date(2026, 6, 1), "P-1", "Kupac d.o.o.", New Date(2026, 7, 1), 1, 600D, 100D, 50D, 50D}))
        ' The procedure list and its single parameter @Godina go together, so PopulateCBOProcedure
        ' can offer the procedure and Prikazi can ask for its parameters.
        Sjeme("SQLExportPivot_Procedure", T("Procedure", {"NAME", "FNAME"}, {"us_Prodaja", "Prodaja po grupama"}),
              T("Parametri", {"sp_name", "p_name", "p_type", "p_value"}, {"us_Prodaja", "@Godina", "INT", ""}))
        ' The parameters that these two send are kept under the company, so their answers are seeded there too.
        SjemeFirme("SQLExportPivot_Procedura_Byte", T("Rezultat", {"Grupa", "Iznos"}, {"Voce", 120D}, {"Povrce", 80D}))
        Sjeme("SQLExportTree_Procedure", T("Procedure", {"NAME", "FNAME"}, {"us_Konta", "Kontni plan"}),
              T("Parametri", {"sp_name", "p_name", "p_type", "p_value"}, {"us_Konta", "@Klasa", "VARCHAR", ""}))
        ' Row 2 names row 1 as its parent, and row 1 has parent 0, so the tree gets two nodes in
        ' all.
        SjemeFirme("SQLExportTree_Procedura_Byte", T("Stablo", {"ID", "ParentID", "Naziv"}, {1, 0, "Klasa 2"}, {2, 1, "Kupci"}))
        ' Two installed parts. The test ticks only the second, PL-2, and expects it alone back.
        Sjeme("SpisakUgradjenihDijelovaIzIstorije", T("Dijelovi", {"RMS_SIFRA", "NAZIV", "KOLICINA"}, {"FILT-1", "Filter ulja", 1D}, {"PL-2", "Plocice", 4D}))
        ' KOLICINA starts at 0; the transformation test sets it to 5 before sending the table.
        Sjeme("Rascjep", T("Rascjep", {"SIFRA", "NAZIV", "KOLICINA"}, {"A-1", "Jabuke", 0D}))
        ' Four columns, matching the four detail controls counted in the TKM report test.
        Sjeme("Report_TKM", T("RobnoTablica", {"RBR", "RMZ_DATDOK", "VDNaziv", "RMS_IZLAZMPV"}, {1, New Date(2026, 12, 1), "Maloprodaja", 35.5D}))
        Sjeme("GK_AnalizaRizikaPoGrupama", T("Rizik", {"Partner", "PartnerNaziv", "Grupa1", "Grupa2"}, {"P-1", "Kupac d.o.o.", 10D, 20D}))
        Sjeme("Report_UCD_EvidencijaMaterijala", T("EvidencijaMaterijala", {"CT", "CTNAZIV", "JM", "ULAZ"}, {"7208", "Lim", "kg", 100D}))
        Sjeme("Report_UCD_RazduzniList", T("RazduzniList", {"CT", "CTNAZIV", "JM", "IZLAZ"}, {"7208", "Lim", "kg", 40D}))
        ' One row with vrsta 0 and one with vrsta 1. The suppliers' control ends up with only one
        ' row, the one with vrsta 1.
        Sjeme("Dashboard_TopKupciDobavljaci", T("Top", {"vrsta", "Partner", "Saldo"}, {CShort(0), "Kupac d.o.o.", 500D}, {CShort(1), "Dobavljac d.o.o.", 900D}))
        ' The port comes from CloudBaseAddress, the address the program calls, so the server
        ' listens where the program sends. A malformed address makes the Uri constructor throw
        ' before the server exists.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, seed, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        modConstants.gFirmaGUID = Firma
        modConstants.gOnlineOffLine = 1
        ' The vehicle service object id, read by the vehicle service screens.
        modConstants.gServisiVozilaObjekatID = 1
        modMain.GetUser.Ime = "Ana"
        modMain.GetUser.Prezime = "Anic"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        Directory.Delete(seed, True)
    End Sub

    ' A table whose column types follow the values of its first row.
    Public Shared Function T(ByVal ime As String, ByVal kolone As String(), ByVal ParamArray redovi As Object()()) As DataTable
        Dim dt As New DataTable(ime)
        For i As Integer = 0 To kolone.Length - 1
            dt.Columns.Add(kolone(i), redovi(0)(i).GetType())
        Next
        For Each r In redovi
            dt.Rows.Add(r)
        Next
        Return dt
    End Function

    Private Sub Sjeme(ByVal porodica As String, ByVal ParamArray tabele As DataTable())
        ' Root-level families, read by the server whatever parameters a request sends.
        Upisi(seed, porodica, tabele)
    End Sub

    Private Sub SjemeFirme(ByVal porodica As String, ByVal ParamArray tabele As DataTable())
        ' CreateDirectory does nothing if the folder already exists, so each SjemeFirme call may
        ' create it.
        Directory.CreateDirectory(Path.Combine(seed, Firma))
        Upisi(Path.Combine(seed, Firma), porodica, tabele)
    End Sub

    Private Shared Sub Upisi(ByVal folder As String, ByVal porodica As String, ByVal tabele As DataTable())
        ' As in part C, one DataSet per family, written with its schema so the column types
        ' survive the read-back.
        Dim ds As New DataSet(porodica)
        For Each tabela In tabele
            ds.Tables.Add(tabela)
        Next
        ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.WriteSchema)
    End Sub
End Class

''' <summary>
''' Unlike part C, this class has no Collection attribute, so xUnit treats it as its own collection.
''' </summary>
Public Class ScreensDTests
    Implements IClassFixture(Of ScreensDServer)

    ''' <summary>
    ''' The fixture is taken only so xUnit starts the server before the tests and stops it after
    ''' them.
    ''' </summary>
    Public Sub New(ByVal server As ScreensDServer)
    End Sub

    Private Shared Function Tabela(ByVal grid As DevExpress.XtraGrid.GridControl) As DataTable
        Return CType(grid.DataSource, DataTable)
    End Function

    <Fact>
    Public Sub DocManUploadTempFormMovesAScanToTheDocumentAndTellsTheCaller()
        Dim dobijeno As String = ""
        ' Kind RobnoMaterijalno with DocID 42 decides where the scan goes. The callback receives
        ' the id and the new path joined by a bar.
        Using f As New DocManUploadTempForm With {.NoviOpis = "D: KAL-1", .Vrsta = DOCPARENT.RobnoMaterijalno, .DocID = 42,
                                                  .SetDocCallback = Sub(id, doc) dobijeno = id & "|" & doc}
            f.PopulateGrid()
            Assert.Equal("sken1.pdf", Tabela(f.GControl).Rows(0)("Naziv"))
            ' Prenesi moves the focused scan, so the only listed scan is focused first.
            f.GView.FocusedRowHandle = 0
            ' The new path is the kind's name, a slash, the document id, and the scan's extension:
            ' "RobnoMaterijalno/42.pdf".
            Assert.Equal("RobnoMaterijalno/42.pdf", f.Prenesi())
        End Using
        Assert.Equal("42|RobnoMaterijalno/42.pdf", dobijeno)
    End Sub

    <Fact>
    Public Sub DocumentManagerListsAllDocumentsAtTheRoot()
        Using f As New DocumentManager
            f.PopulateGrid()
            Assert.Equal("ugovor.pdf", Tabela(f.GControl).Rows(0)("Naziv"))
        End Using
    End Sub

    <Fact>
    Public Sub PutniNaloziFormSavesANewOrderAndListsIt()
        Using f As New PutniNaloziForm
            f.PopulateGrid()
            ' Novi offers the next free number. With no order saved yet this year it is 0001
            ' followed by the current year, which Today.Year matches in any year.
            f.Novi()
            ' The number the screen offers: the year's first.
            Dim broj = f.txtPN_BROJ.Text
            Assert.Equal("0001/" & Today.Year, broj)
            f.dePN_DATUM.EditValue = New Date(2026, 12, 5)
            f.txtPN_VOZAC.Text = "Edo Edic" : f.txtPN_U.Text = "Banja Luka"
            Assert.True(f.Snimi())
            ' The list is read again after Snimi, so the new order must come back from the server.
            f.PopulateGrid()
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r("PN_BROJ")) = broj AndAlso CStr(r("PN_U")) = "Banja Luka")
        End Using
    End Sub

    <Fact>
    Public Sub PutniVozilaFormSavesANewOrderAndListsIt()
        Using f As New PutniVozilaForm
            f.PopulateGrid()
            f.Novi()
            ' The number the screen offers: the year's first.
            Dim broj = f.txtPV_BROJ.Text
            Assert.Equal("0001/" & Today.Year, broj)
            f.dePV_DATUM.EditValue = New Date(2026, 12, 5)
            f.txtPV_VOZAC.Text = "Edo Edic" : f.txtPV_RELACIJA.Text = "Sarajevo-Zenica"
            Assert.True(f.Snimi())
            f.PopulateGrid()
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r("PV_BROJ")) = broj AndAlso CStr(r("PV_RELACIJA")) = "Sarajevo-Zenica")
        End Using
    End Sub

    <Fact>
    Public Sub SVNaloziFormListsTheOrdersAndTheLinesOfTheFocusedOne()
        ' PopulateGridZag fills the header grid, and the item grid is filled for the header that
        ' is focused, here the only one.
        Using f As New SVNaloziForm With {.MyVS = 1}
            f.PopulateGridZag()
            Assert.Equal("RN-3", Tabela(f.GCZag).Rows(0)("SEZ_BROJ"))
            Assert.Equal("FILT-1", Tabela(f.GCSta).Rows(0)("SES_SIFRA"))
        End Using
    End Sub

    <Fact>
    Public Sub ALOtplatniPlanoviFormShowsTheBalancesOfThePeriod()
        Using f As New ALOtplatniPlanoviForm
            ' Prikazi returns the table it binds, so the seeded row can be checked directly.
            Dim dt = f.Prikazi(New Date(2026, 1, 1), New Date(2026, 12, 31), 0, False)
            Assert.Equal("F-12", dt.Rows(0)("FAKTURA"))
            Assert.Equal(50D, dt.Rows(0)("RAZLIKA"))
        End Using
    End Sub

    <Fact>
    Public Sub CirkularnaPismaFormSavesALetterAndListsIt()
        Using f As New CirkularnaPismaForm
            f.txtBROJ.Text = "CP-1" : f.deDATUM.EditValue = New Date(2026, 12, 1)
            f.txtPREDMET.Text = "Novi cjenovnik" : f.meTEKST.Text = "Postovani, od 1.1. vrijedi novi cjenovnik."
            ' Snimi returns the saved letter's id, and 0 means it was not saved.
            Assert.NotEqual(0, f.Snimi())
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r("PREDMET")) = "Novi cjenovnik")
        End Using
    End Sub

    ' A November invoice F-7 of 3 of A-1, saved as the goods documents are: the article's journal lists it.
    <Fact>
    Public Sub CRMArtikalFormShowsTheJournalOfTheArticle()
        ' One line of 3 of A-1 going out. The article's journal shows the document number in DOK
        ' and the quantity in IZLAZ.
        ScreensBTests.Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 1, .P09_RMZ_VD = 21, .P03_RMZ_DOK = "F-7", .P04_RMZ_DATDOK = New Date(2026, 11, 3), .P13_RMZ_PARTNER = "P-1"},
                               "RMS_SIFRA,RMS_IZLAZ", {"A-1", 3D})
        Using f As New CRMArtikalForm
            Dim red = f.Prikazi("A-1").Rows.Cast(Of DataRow)().Single()
            Assert.Equal("F-7", red("DOK"))
            Assert.Equal(3D, CDec(red("IZLAZ")))
        End Using
    End Sub

    <Fact>
    Public Sub CallCentarFormSavesACallAndListsIt()
        Using f As New CallCentarForm
            f.txtPartner.Text = "P-1" : f.txtVrsta.Text = "Reklamacija" : f.cboNapomena.Text = "Nazvati sutra"
            f.meOpis.Text = "Kupac trazi zamjenu" : f.ceZavrseno.Checked = False
            Assert.NotEqual(0, f.Snimi())
            Assert.Contains(Tabela(f.GControl).Rows.Cast(Of DataRow), Function(r) CStr(r("Partner")) = "P-1" AndAlso CStr(r("Opis")) = "Kupac trazi zamjenu")
        End Using
    End Sub

    ' A December invoice OTP-21 saved as the goods documents are: the delivery manager lists it in its month.
    <Fact>
    Public Sub MenadzerIsporukaFormShowsTheDeliveriesOfTheMonth()
        ' An empty column list saves only the header, with delivery status 1.
        ScreensBTests.Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 1, .P09_RMZ_VD = 21, .P03_RMZ_DOK = "OTP-21", .P04_RMZ_DATDOK = New Date(2026, 12, 2), .P13_RMZ_PARTNER = "P-1", .P43_RMZ_ISPORUKA_STATUS = 1}, "")
        Using f As New MenadzerIsporukaForm
            ' The year and month choose which deliveries are listed; the empty filters and 0 leave
            ' out no other rows.
            Dim red = f.Prikazi(2026, 12, "", "", 0).Rows.Cast(Of DataRow)().Single()
            Assert.Equal("OTP-21", red("RMZ_DOK"))
            Assert.Equal(1, CInt(red("RMZ_ISPORUKA_STATUS")))
        End Using
    End Sub

    <Fact>
    Public Sub SQLFormPivotPutsTheProcedureResultInThePivot()
        Using f As New SQLFormPivot
            ' The procedure list is loaded first, so Prikazi can find the procedure and its
            ' parameters.
            f.PopulateCBOProcedure()
            Dim dt = f.Prikazi("us_Prodaja")
            Assert.Equal(2, dt.Rows.Count)
            ' Of the two result columns, the Decimal column Iznos becomes the pivot's data field.
            Assert.Contains(f.Pivot.Fields.Cast(Of DevExpress.XtraPivotGrid.PivotGridField), Function(p) p.FieldName = "Iznos" AndAlso p.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea)
        End Using
    End Sub

    <Fact>
    Public Sub SQLFormTreeViewPutsTheProcedureResultInTheTree()
        Using f As New SQLFormTreeView
            f.PopulateCBOProcedure()
            ' The second row of the result is the child node "Kupci", and the tree shows both rows
            ' as nodes.
            Dim dt = f.Prikazi("us_Konta")
            Assert.Equal("Kupci", dt.Rows(1)("Naziv"))
            Assert.Equal(2, f.TLV.AllNodesCount)
        End Using
    End Sub

    ' SQLForm's Export CSV button writes the grid's rows to the file named in its save dialog, as the Excel button exports
    ' them; any other window it opens (a message) is closed.
    <Fact>
    Public Sub SQLFormExportCSVWritesTheGridsRows()
        Dim csv = Path.Combine(Path.GetTempPath(), "sqlcsv_" & Guid.NewGuid.ToString("N") & ".csv")
        ' Walks a control's children depth first, each child followed by all of its descendants.
        Dim sve As Func(Of Control, IEnumerable(Of Control)) = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(sve(x)))
        ' This Timer is the Windows Forms timer, so its Tick runs on the UI thread while the modal
        ' window that Klik opens pumps messages.
        Using f As New SQLForm, t As New Timer With {.Interval = 100}
            f.cboProcedura.Properties.DataSource = ScreensDServer.T("Procedure", {"NAME", "FNAME"}, {"us_Prodaja", "Prodaja"})
            f.cboProcedura.Properties.ValueMember = "NAME" : f.cboProcedura.Properties.DisplayMember = "FNAME"
            f.cboProcedura.EditValue = "us_Prodaja"
            f.GControl.DataSource = ScreensDServer.T("Rezultat", {"Grupa", "Iznos"}, {"Voce", 120D}, {"Povrce", 80D})
            AddHandler t.Tick, Sub()
                                   ' Each tick acts only when a modal form is open.
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   Dim ime = sve(m).OfType(Of ComboBox)().FirstOrDefault(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown)
                                   ' A modal window without an editable combo box, such as a
                                   ' message, is closed.
                                   If ime Is Nothing Then m.Close() : Exit Sub
                                   ime.Text = csv
                                   ' The ampersand is removed because it only marks a keyboard
                                   ' mnemonic in the button's text.
                                   sve(m).OfType(Of Button)().First(Function(x) x.Text.Replace("&", "") = "Save").PerformClick()
                               End Sub
            t.Start()
            Klik(f.btnExportCSV)
            ' Klik returns only after the modal windows have closed, so the timer can stop here.
            t.Stop()
        End Using
        Assert.True(File.Exists(csv))
        ' A semicolon separator, a header row, and the decimals written as 120 and 80.
        Assert.Equal({"Grupa;Iznos", "Voce;120", "Povrce;80"}, File.ReadAllLines(csv))
        File.Delete(csv)
    End Sub

    ' SQLForm's options "Export CSV (UF)" (7) and "Export CSV (,)" (13) write a value holding a comma in double quotes, so
    ' it stays one column: "Voce, svjeze",120.
    <Fact>
    Public Sub SQLFormCommaCSVKeepsAValueWithACommaInOneColumn()
        Dim csv = Path.Combine(Path.GetTempPath(), "sqlcsv_" & Guid.NewGuid.ToString("N") & ".csv")
        Using f As New SQLForm
            f.Show()
            f.cboProcedura.Properties.DataSource = ScreensDServer.T("Procedure", {"NAME", "FNAME"}, {"us_Prodaja", "Prodaja"})
            f.cboProcedura.Properties.ValueMember = "NAME" : f.cboProcedura.Properties.DisplayMember = "FNAME"
            f.cboProcedura.EditValue = "us_Prodaja"
            f.GControl.DataSource = ScreensDServer.T("Rezultat", {"Grupa", "Iznos"}, {"Voce, svjeze", 120D}, {"Povrce", 80D})
            ' Option 7 writes no header, and the value holding a comma is wrapped in double
            ' quotes. UpisiUProzor must report 1 for the window it handled.
            Assert.Equal(1, JobsAlati2Tests.UpisiUProzor(csv, Sub() f.cboOpcije.EditValue = 7S))
            Assert.Equal({"""Voce, svjeze"",120", "Povrce,80"}, File.ReadAllLines(csv))
            File.Delete(csv)
            ' Option 13 writes the same rows with a header line first, still quoting the value
            ' that holds the comma.
            Assert.Equal(1, JobsAlati2Tests.UpisiUProzor(csv, Sub() f.cboOpcije.EditValue = 13S))
            Assert.Equal({"Grupa,Iznos", """Voce, svjeze"",120", "Povrce,80"}, File.ReadAllLines(csv))
        End Using
        File.Delete(csv)
    End Sub

    <Fact>
    Public Sub KanaliFormAddsAChannel()
        Using f As New KanaliForm With {.myTip = 0}
            ' An empty string back from Snimi means the channel was saved. The list is then read
            ' again to find it in column Novi.
            Assert.Equal("", f.Snimi(True, "Web shop", Nothing))
            f.PopulateGrids()
            Assert.Contains(Tabela(f.GCKanali).Rows.Cast(Of DataRow), Function(r) CStr(r("Novi")) = "Web shop")
        End Using
    End Sub

    <Fact>
    Public Sub DashboardRasporedFormGivesTheArrangementAsTheDashboardReadsIt()
        Using f As New DashboardRasporedForm
            f.cboMjesto1.EditValue = "ucTopKupci" : f.cboMjesto2.EditValue = "ucTopDobavljaci" : f.cboMjesto6.EditValue = "ucToDo"
            ' Raspored joins all six places with commas and leaves an unset place empty. Places 1,
            ' 2 and 6 set give three names with three empty fields between, five commas in all.
            Assert.Equal("ucTopKupci,ucTopDobavljaci,,,,ucToDo", f.Raspored())
        End Using
    End Sub

    <Fact>
    Public Sub CaptureFormHandsThePictureToTheCaller()
        Dim dobijena As System.Drawing.Image = Nothing
        Using f As New CaptureForm With {.SetCaptureCallBack = Sub(s) dobijena = s}
            ' A 40 by 30 bitmap. The callback must receive an image of width 40.
            f.Slika = New System.Drawing.Bitmap(40, 30)
            f.Prenesi()
        End Using
        Assert.Equal(40, dobijena.Width)
    End Sub

    <Fact>
    Public Sub PrijenosnicaOdIstorijeVozilaGivesBackTheTickedParts()
        Using f As New PrijenosnicaOdIstorijeVozila
            ' Prikazi returns the parts of the vehicle's history with a tick column IZABERI, all
            ' unticked.
            Dim dt = f.Prikazi("WVWZZZ1JZ3W386752")
            dt.Rows(1)("IZABERI") = True
            ' Izabrane keeps only the ticked rows and drops the tick column, so one row, PL-2,
            ' comes back.
            Dim izabrane = f.Izabrane()
            Assert.Equal(1, izabrane.Rows.Count)
            Assert.Equal("PL-2", izabrane.Rows(0)("RMS_SIFRA"))
            Assert.False(izabrane.Columns.Contains("IZABERI"))
        End Using
    End Sub

    <Fact>
    Public Sub TransformacijaFormSendsTheFilledTable()
        Using f As New TransformacijaForm With {.mySkladiste = 1}
            ' PopulateGrid returns the table it binds, so a quantity set here is the one Pokreni
            ' sends. An empty result means success.
            Dim dt = f.PopulateGrid()
            dt.Rows(0)("KOLICINA") = 5D
            Assert.Equal("", f.Pokreni(New Date(2026, 12, 1), False))
        End Using
    End Sub

    <Fact>
    Public Sub PrenosElviLinFormSendsTheFileWithTheTickedParts()
        Using f As New PrenosElviLinForm
            f.ceSif.Checked = True : f.ceArtikli.Checked = True
            f.seTrunc.EditValue = 0 : f.seNacinRobno.EditValue = 0
            ' Prenesi sends the bytes with the ticked parts; an empty string back means no error.
            Assert.Equal("", f.Prenesi(New Byte() {1, 2, 3}))
        End Using
    End Sub

    <Fact>
    Public Sub TKMReportHasAColumnPerFieldOfTheBook()
        Using r As New TKMReport(1, New Date(2026, 1, 1), New Date(2026, 12, 31), 0, 0, "", 2, 0, 0)
            Assert.Equal("RobnoTablica", r.DataMember)
            ' One detail control for each of the four seeded columns, and one control in the
            ' report footer.
            Assert.Equal(4, r.Detail.Controls.Count)
            Assert.Equal(1, r.ReportFooter.Controls.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AnalizaRizikaGrupeRptHasAColumnPerFieldOfTheAnalysis()
        Using r As New AnalizaRizikaGrupeRpt("x", "SviSveSva", New Date(2026, 1, 1), New Date(2026, 12, 31), True, 30, 60, 90, 120)
            Assert.Equal("DTAnalizaRizika", r.DataMember)
            Assert.Equal(9, r.Detail.Controls.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UCD_EvidMaterijalaReportShowsTheMaterialOfTheDocument()
        Using r As New UCD_EvidMaterijalaReport(5)
            Assert.Equal("EvidencijaMaterijala", r.DataMember)
            Assert.Equal(4, r.Detail.Controls.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UCD_RazduzniListReportShowsTheLinesOfTheDocument()
        Using r As New UCD_RazduzniListReport(5)
            Assert.Equal("RazduzniList", r.DataMember)
            Assert.Equal(4, r.Detail.Controls.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UcTopDobavljaciShowsTheSuppliers()
        Using uc As New ucTopDobavljaci
            uc.Osvjezi()
            ' The control is polled for at most 20 seconds, until the pivot gets its data.
            Dim kraj = Now.AddSeconds(20)
            While uc.Pivot.DataSource Is Nothing AndAlso Now < kraj
                Threading.Thread.Sleep(50)
            End While
            ' The answer's callback runs on a pool thread here and is still drawing the pivot when DataSource is set;
            ' the control is disposed only after it is done.
            Threading.Thread.Sleep(1000)
            Dim dt = CType(uc.Pivot.DataSource, DataTable)
            ' Of the two seeded rows, only the supplier row reaches the pivot.
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("Dobavljac d.o.o.", dt.Rows(0)("Partner"))
        End Using
    End Sub

    <Fact>
    Public Sub PomocnaShowFormShowsTheCallersMessage()
        Using f As New PomocnaShowForm("Fiskalizacija u toku...molimo pričekajte")
            Assert.Equal("Fiskalizacija u toku...molimo pričekajte", f.lblPoruka.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PomocnaShow2FormShowsCaptionAndDescription()
        Using f As New PomocnaShow2Form
            f.SetCaption("Sinhronizacija")
            f.SetDescription("Slanje računa u toku")
            ' SetCaption and SetDescription write straight to the progress panel's Caption and
            ' Description.
            Assert.Equal("Sinhronizacija", f.ProgressPanel1.Caption)
            Assert.Equal("Slanje računa u toku", f.ProgressPanel1.Description)
        End Using
    End Sub

End Class
