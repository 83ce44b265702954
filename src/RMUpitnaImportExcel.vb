' Loads an Excel workbook into a spreadsheet control and hands its data to the screen that opened
' the dialog. The caller sets myPosiljalac. That value decides how Resursi labels the rgVrsta
' radio group, which column list the help button prints, and whether saving uses the generic path
' or the IPI path. On the generic path, btnBrowse selects the active sheet's data range, and
' btnSnimi turns that selection into a DataTable. It then passes the table, with the chosen radio
' value, to the delegate given through CallBackExcel. On the IPI path, every sheet goes into a
' DataSet, partner codes are resolved from the cached partner table, the set is posted to the
' CloudRMServisi4 web service, and myCallBack is invoked.
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Export
Imports DevExpress.XtraEditors
Imports System.ServiceModel

Public Class RMUpitnaImportExcel
    Friend myZagID As Integer = -1
    Friend mySkladiste As Integer = 0
    Friend myVS As Short = 0
    ''' <summary>
    ''' Shown as-is in lblKonvencija by Resursi, so it has to be assigned before the form is shown.
    ''' </summary>
    Friend myKonvencija As String = ""
    ''' <summary>
    ''' Sender key compared against fixed strings in Resursi, btnHelp_Click and btnSnimi_Click. A
    ''' value that matches no branch leaves the designer settings in place, an empty help text, and
    ''' the generic export path.
    ''' </summary>
    Friend myPosiljalac As String = ""
    ''' <summary>
    ''' Caption applied in Resursi. Because it is a field declared without a type, it holds whatever
    ''' LR returns as Object.
    ''' </summary>
    Dim myTitle = LR(1674, -1)
    ''' <summary>
    ''' Parameterless delegate, invoked only after the IPI upload returns no error text, just before
    ''' the form closes.
    ''' </summary>
    Friend myCallBack As RefreshDelegat = Nothing
    ''' <summary>
    ''' Receiver for the generic export. When it is Nothing, btnSnimi still closes the dialog with
    ''' OK, but the exported table is not handed to anyone.
    ''' </summary>
    Dim _CallBackExcel As ExcelDelegat
    ''' <summary>
    ''' Write-only: the delegate can be attached from outside, but only btnSnimi_Click reads it, so
    ''' it must be set before the user saves.
    ''' </summary>
    WriteOnly Property CallBackExcel() As ExcelDelegat
        Set(value As ExcelDelegat)
            _CallBackExcel = value
        End Set
    End Property

    ''' <summary>
    ''' Runs once on load, so myKonvencija and myPosiljalac have to be set between construction and
    ''' showing the form, or their defaults are used.
    ''' </summary>
    Private Sub RMUpitnaImportExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateCboACE()
    End Sub
    ''' <summary>
    ''' Sets the captions, then configures the rgVrsta group per sender. The group's three items
    ''' must exist at this point. Item 2 is blanked first, the branches relabel items by index, and
    ''' only at the end is item 2 removed for every sender except the two order screens. The index-2
    ''' assignments in the NarudbeDob and NarudbeKup branches must therefore stay before the
    ''' RemoveAt.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = myTitle
        btnSnimi.Text = LR(16, 0)
        btnIzlaz.Text = LR(15, 0)
        Me.lbldatoteka.Text = LR(2078, -1)
        Me.lblKonvencija.Text = myKonvencija
        Me.rgVrsta.Properties.Items(2).Description = ""

        ' Each branch sets the visibility of the GCVrsta group and the help button. Wherever a
        ' branch does not touch one of them, that control keeps its designer setting.
        If myPosiljalac = "PomocniDokumenti" Then
            GCVrsta.Visible = True
        ElseIf myPosiljalac = "ElraLor" Then
            btnHelp.Visible = True
        ElseIf myPosiljalac = "tblArtikli" Then
            btnHelp.Visible = True
            GCVrsta.Visible = True
            GCVrsta.Text = "Vrsta"
            rgVrsta.Properties.Items(0).Description = "Append/Dodaj nove"
            rgVrsta.Properties.Items(1).Description = "Update/Ažuriraj postojeće"

        ElseIf myPosiljalac = "tblSkladCijene" Then
            btnHelp.Visible = True
            GCVrsta.Visible = True
            GCVrsta.Text = "Vrsta"
            rgVrsta.Properties.Items(0).Description = "Append/Dodaj nove"
            rgVrsta.Properties.Items(1).Description = "Update/Ažuriraj postojeće"
        ElseIf myPosiljalac = "GKExcelNovi" Then
            btnHelp.Visible = True
            GCVrsta.Visible = True
            GCVrsta.Text = "Vrsta"
            ' For this sender the two items pick between layouts without and with the KUF/KIF
            ' columns described in btnHelp_Click, rather than append versus update.
            rgVrsta.Properties.Items(0).Description = "Bez KUF/KIF polja"
            rgVrsta.Properties.Items(1).Description = "Sa KUF/KIF poljima"
        ElseIf myPosiljalac = "tblPartneri" Then
            btnHelp.Visible = True
            GCVrsta.Visible = True
            GCVrsta.Text = "Vrsta"
            rgVrsta.Properties.Items(0).Description = "Append/Dodaj nove"
            rgVrsta.Properties.Items(1).Description = "Update/Ažuriraj postojeće"

        ElseIf myPosiljalac = "tblStalnaSredstva" Then
            rgVrsta.Properties.Items(0).Description = "Append/Dodaj nove"
            rgVrsta.Properties.Items(1).Description = "Update/Ažuriraj postojeće"
            GCVrsta.Visible = True
            btnHelp.Visible = True
        ElseIf myPosiljalac = "tblNormSta" Then
            GCVrsta.Visible = False
            btnHelp.Visible = True

        ElseIf myPosiljalac = "tbrNeRealSta" Then
            GCVrsta.Visible = False
            btnHelp.Visible = True

        ElseIf myPosiljalac = "NarudbeDob" Then
            GCVrsta.Visible = True
            GCVrsta.Text = "Vrsta"
            rgVrsta.Properties.Items(0).Description = "Šifra"
            rgVrsta.Properties.Items(1).Description = "Kataloški broj"
            rgVrsta.Properties.Items(2).Description = "Barkod"
        ElseIf myPosiljalac = "NarudbeKup" Then
            GCVrsta.Visible = True
            GCVrsta.Text = "Vrsta"
            rgVrsta.Properties.Items(0).Description = "Šifra"
            rgVrsta.Properties.Items(1).Description = "Kataloški broj"
            rgVrsta.Properties.Items(2).Description = "Barkod"
        ElseIf myPosiljalac = "tblSSMaster" Then
            btnHelp.Visible = True

        ElseIf myPosiljalac = "ObracunPlaca" Then
            GCVrsta.Visible = False
            btnHelp.Visible = False

        ElseIf myPosiljalac = "tblKonta" Then
            btnHelp.Visible = False
            GCVrsta.Visible = True
            ' Here the group caption asks whether to delete the existing chart of accounts, and
            ' the items are labelled without and with deletion. The choice reaches the receiver
            ' only as rgVrsta.EditValue.
            GCVrsta.Text = "Obriši postojeći Kontni Plan"
            rgVrsta.Properties.Items(0).Description = "Bez brisanja"
            rgVrsta.Properties.Items(1).Description = "Sa brisanjem"

        ElseIf myPosiljalac = "tblArtGrupe" Then
            GCVrsta.Visible = False
            btnHelp.Visible = False

        ElseIf myPosiljalac = "SSInventura" Then
            rgVrsta.Properties.Items(0).Description = "Bez brisanja"
            rgVrsta.Properties.Items(1).Description = "Sa Brisanjem"
            GCVrsta.Visible = True
            btnHelp.Visible = True

        ElseIf myPosiljalac = "OstaliForm" Then
        ElseIf myPosiljalac = "tblSheme" Then
            GCVrsta.Visible = False
            btnHelp.Visible = True

        ElseIf myPosiljalac = "tblUgovoriOD" Then
            GCVrsta.Visible = False
            btnHelp.Visible = True

        ElseIf myPosiljalac = "Virmani" Then
            GCVrsta.Visible = False
            btnHelp.Visible = True

        ElseIf myPosiljalac = "Fakture" Then
            ' Only item 1 is relabelled here. Item 0 keeps its designer text, and item 2 is
            ' removed below.
            GCVrsta.Visible = True
            rgVrsta.Properties.Items(1).Description = "Kataloški"

        ElseIf myPosiljalac = "tblPlaKrediti" Then
            GCVrsta.Visible = True
            btnHelp.Visible = True
            GCVrsta.Text = "Vrsta"
            rgVrsta.Properties.Items(0).Description = "Append/Dodaj nove"
            rgVrsta.Properties.Items(1).Description = "Update/Ažuriraj postojeće"
        End If

        ' Example: for tblArtikli the group ends with two items, Append and Update, so the
        ' EditValue passed to the callback can only be one of those two items' values. For
        ' NarudbeDob all three items remain.
        If Not (myPosiljalac = "NarudbeDob" Or myPosiljalac = "NarudbeKup") Then
            rgVrsta.Properties.Items.RemoveAt(2)
        End If
    End Sub
    ''' <summary>
    ''' Fills cboAce from an in-memory table of three entries. VM holds the Short codes 0 to 2 and
    ''' DM holds the label. A single lookup column means only the label shows in the dropdown.
    ''' </summary>
    Private Sub PopulateCboACE()
        Dim dtACE As New DataTable
        dtACE.Columns.Add("DM", GetType(String))
        dtACE.Columns.Add("VM", GetType(Short))
        Dim myRow As DataRow
        myRow = dtACE.NewRow()
        myRow("VM") = 0S
        myRow("DM") = "ACE 14"
        dtACE.Rows.Add(myRow)

        myRow = dtACE.NewRow()
        myRow("VM") = 1S
        myRow("DM") = "ACE 12"
        dtACE.Rows.Add(myRow)

        myRow = dtACE.NewRow()
        myRow("VM") = 2S
        myRow("DM") = "Jet 4"
        dtACE.Rows.Add(myRow)

        Me.cboAce.Properties.DataSource = dtACE
        Me.cboAce.Properties.ValueMember = "VM"
        Me.cboAce.Properties.DisplayMember = "DM"
        Dim lu1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        cboAce.Properties.Columns.Add(lu1)
        ' The default is a Short literal, matching the type of the VM column, and it selects the
        ' ACE 12 entry.
        cboAce.EditValue = 1S
    End Sub
    ''' <summary>
    ''' LoadDocument without arguments lets the control prompt for a file. The active sheet's data
    ''' range is then selected because btnSnimi exports exactly the current selection. If the user
    ''' changes the selection before saving, only the new range is exported.
    ''' </summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        RennovelExcel.LoadDocument()
        Dim mySelection As CellRange = RennovelExcel.Document.Worksheets.ActiveWorksheet.GetDataRange()
        RennovelExcel.Document.Worksheets.ActiveWorksheet.Selection = mySelection
        ' Resetting DialogResult keeps the dialog open after browsing, so the sheet can be
        ' inspected before saving.
        DialogResult = System.Windows.Forms.DialogResult.None
    End Sub

    ''' <summary>
    ''' Attached to the exporter in btnSnimi_Click. A cell that cannot be converted to its column's
    ''' type is stored as Nothing, and the export carries on with the next cell instead of stopping.
    ''' </summary>
    Private Sub exporter_CellValueConversionError(sender As Object, e As CellValueConversionErrorEventArgs)
        e.DataTableValue = Nothing
        e.Action = DataTableExporterAction.Continue
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        ' The IPI sender ignores both the current selection and the radio group, and reads the
        ' whole workbook instead.
        If myPosiljalac = "IPI" Then
            Procesiraj_IPI()
        Else
            Dim worksheet As Worksheet = RennovelExcel.Document.Worksheets.ActiveWorksheet
            Dim selection As CellRange = worksheet.Selection
            Dim cvdt As DataTable = New DataTable("ExportPodataka")
            ' True treats the first selected row as column names. The table therefore gets one
            ' column per selected column, with types chosen by the library, and its data starts at
            ' the second selected row.
            cvdt = worksheet.CreateDataTable(selection, True)
            ' Column types are re-checked after creation. Selection row 0 is the header row, so
            ' each column's reference type is its header cell's type, and the column becomes
            ' String as soon as any later cell differs. Example: header text KOL above the numbers
            ' 5 and 7 gives a text type at row 0 and a numeric type at row 1, so KOL becomes
            ' String. Exit For ends only the inner loop, so every column is checked on its own.
            For j As Integer = 0 To selection.ColumnCount - 1
                Dim firstCellValueType As CellValueType = selection(0, j).Value.Type
                For i As Integer = 1 To selection.RowCount - 1
                    'type disagreement
                    If firstCellValueType <> selection(i, j).Value.Type Then
                        'Use string as the type for all values in the column.
                        cvdt.Columns(j).DataType = GetType(String)
                        Exit For
                    End If
                Next i
            Next j

            ' The exporter is built after the type changes so values are converted into the final
            ' column types. True again skips the header row, leaving one table row per data row.
            Dim exporter As DataTableExporter = worksheet.CreateDataTableExporter(selection, cvdt, True)
            AddHandler exporter.CellValueConversionError, AddressOf Me.exporter_CellValueConversionError
            exporter.Export()
            ' The name is set after export, so receivers see ExportPodataka whatever name
            ' CreateDataTable gave the table.
            cvdt.TableName = "ExportPodataka"
            If _CallBackExcel IsNot Nothing Then
                ' The radio group's EditValue is passed unchanged, and its meaning depends on how
                ' Resursi labelled the items for this sender.
                _CallBackExcel.Invoke(cvdt, rgVrsta.EditValue)
            End If
            SetHourGlass(False)
            ' OK closes the dialog when it was shown modally and tells the caller the export
            ' finished.
            DialogResult = System.Windows.Forms.DialogResult.OK
            Sviraj("STAVKA")
        End If


    End Sub

    ''' <summary>
    ''' Closes without invoking either delegate, so nothing is handed back to the caller.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub


    ''' <summary>
    ''' Builds the expected column layout for the current sender as plain text and shows it through
    ''' MyNotePad. A sender without a branch here passes an empty string.
    ''' </summary>
    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        Dim s As String = ""

        If myPosiljalac = "ElraLor" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "SIFRA (13)" & vbCrLf
            s += "NAZIV (100)" & vbCrLf
            s += "JM (8)" & vbCrLf
            s += "KATALOSKI (30)" & vbCrLf
            s += "GRUPA" & vbCrLf
            s += "BREND (30)" & vbCrLf
            s += "MARKA (30)" & vbCrLf
            s += "ZAMJENSKA (20)" & vbCrLf
            s += "NC" & vbCrLf
            s += "MPC" & vbCrLf
            s += "KOL" & vbCrLf
            s += "POPUST" & vbCrLf
            s += "ZEMLJA" & vbCrLf
            s += "TARIFA" & vbCrLf
            s += "MASABRUTO" & vbCrLf
            s += "MASANETO" & vbCrLf
            s += "PROIZVODJAC" & vbCrLf
            s += "UVOZNIK" & vbCrLf
            s += "OPIS1" & vbCrLf
            s += "OPIS2" & vbCrLf
            s += "OPIS3" & vbCrLf
            s += "OPIS4" & vbCrLf
            s += "OPIS5" & vbCrLf
            s += "ORGBROJ" & vbCrLf
            s += "HTMLOPIS" & vbCrLf
            s += "RANG" & vbCrLf
            s += "TEKDOK (30)" & vbCrLf
            s += "INSTRUCKIJE (200)" & vbCrLf
            s += " " & vbCrLf
            s += "Obavezne Kolone:SIFRA, NAZIV, NC, MPC, KOL" & vbCrLf
            s += "Kolone koje predstavljaju šifru (a ne opis): GRUPA, ZEMLJA, PROIZVODJAC, UVOZNIK, TARIFA" & vbCrLf
        ElseIf myPosiljalac = "tblArtikli" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "ART_SIFRA (13) obavezno" & vbCrLf
            s += "ART_NAZIV (100) obavezno za append/opcija za update" & vbCrLf
            s += "ART_NAZIV2 (500) opcija" & vbCrLf
            s += "ART_GRUPA int GrupaID opcija 1" & vbCrLf
            s += "ART_JM (8) opcija kom" & vbCrLf
            s += "ART_VRSTA int opcija 346-Artikal, 347-Usluga, 348-Vlastiti Proizvod" & vbCrLf
            s += "ART_KATBR (30) opcija" & vbCrLf
            s += "ART_TARIFA (1) opcija E" & vbCrLf
            s += "ART_BREND (30) opcija" & vbCrLf
            s += "ART_MARKA (30) opcija" & vbCrLf
            s += "ART_ZAMJENSKI (20) opcija" & vbCrLf
            s += "ART_ZEMLJAPORIJEKLA int opcija 1" & vbCrLf
            s += "ART_MASA int opcija 0" & vbCrLf
            s += "ART_MASABRUTO int opcija 0" & vbCrLf
            s += "ART_PROIZVID (13) opcija" & vbCrLf
            s += "ART_UVOZNIK (13) opcija" & vbCrLf
            s += "ART_RANG (4) opcija" & vbCrLf
            s += "ART_USLUGEPRIHOD (10) opcija za Usluge (Konto prihoda/troška)" & vbCrLf
            s += "ART_ORGBROJ (30) opcija " & vbCrLf
            s += "ART_HTMLOPIS (500) opcija " & vbCrLf
            s += "ART_KALOPOSTO opcija " & vbCrLf
            s += "ART_DANITRAJANJA opcija (broj) " & vbCrLf
            s += "ART_INSTRUKCIJE opcija (200) " & vbCrLf
            s += "TEKDOK (30)" & vbCrLf
            s += "ART_DATUMPRIJAVE (yyyy-MM-dd)" & vbCrLf
            s += " " & vbCrLf
            s += "Obavezne Kolone:ART_SIFRA, ART_NAZIV" & vbCrLf
            s += "Kolone koje predstavljaju šifru (a ne opis): ART_GRUPA, ART_ZEMLJAPORIJEKLA, ART_PROIZVID, ART_UVOZNIK, TARIFA" & vbCrLf
            s += "ART_VRSTA 346-Artikal, 347-Usluga, 348-Vlastiti Proizvod" & vbCrLf
        ElseIf myPosiljalac = "tblSkladCijene" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "SKC_SKLADISTE obavezno" & vbCrLf
            s += "SKC_SIFRA (13) obavezno" & vbCrLf
            s += "SKC_NC obavezno za append/opcija za update" & vbCrLf
            s += "SKC_CIJENA obavezno za append/opcija za update,   Veleprodaja: Cijena bez PDV,   Maloprodaja: Cijena sa PDV" & vbCrLf
            s += "SKC_MINKOL opcija" & vbCrLf
            s += "SKC_MAXKOL opcija" & vbCrLf
            s += "SKC_OPIS (50) opcija" & vbCrLf
            s += "SKC_POS_APOTEKACIJENABEZ opcija E" & vbCrLf
            s += "SKC_POS_UDIOZAVODA opcija" & vbCrLf
            s += "SKC_MINMARZA opcija" & vbCrLf
            s += "SKC_ATRAKTIVANOD opcija" & vbCrLf
            s += "SKC_ATRAKTIVANDO opcija" & vbCrLf
            s += " " & vbCrLf
            s += "Obavezne Kolone:SKC_SKLADISTE, SKC_SIFRA" & vbCrLf
        ElseIf myPosiljalac = "GKExcelNovi" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "GKM_KONTO (10) obavezno" & vbCrLf
            s += "GKM_PARTNER (13) obavezno za KUF/KIF" & vbCrLf
            s += "GKM_VN (4) obavezno" & vbCrLf
            s += "GKM_NALOG (6) obavezno " & vbCrLf
            s += "GKM_DATNALOG obavezno (datum)" & vbCrLf
            s += "GKM_DOK (20) obavezno" & vbCrLf
            s += "GKM_DATDOK obavezno (datum)" & vbCrLf
            s += "GKM_DUGUJE obavezno" & vbCrLf
            s += "GKM_POTRAZUJE obavezno" & vbCrLf
            s += "GKM_OPIS obavezno" & vbCrLf
            s += "GKM_DPO obavezno (datum)" & vbCrLf
            s += "GKM_OBRJED obavezno" & vbCrLf
            s += "FLEX1 opcija (100)" & vbCrLf
            s += "FLEX2 opcija (100)" & vbCrLf
            s += "" & vbCrLf
            s += "Dodatne kolone za opciju 'Sa KIF/KIF poljima':" & vbCrLf
            s += "GKM_PDVOSNOVICAIZLAZ obavezno za KIF " & vbCrLf
            s += "GKM_PDVOSNOVICAULAZ obavezno za KUF/PDVNE za izlaz" & vbCrLf
            s += "GKM_PDVIZNOS obavezno " & vbCrLf
            s += "GKM_PDVKNJIGA obavezno  " & vbCrLf
            s += "GKM_GRADID obavezno za KIF, ID Grada iz šifrarnika gradova " & vbCrLf
            s += "" & vbCrLf
            s += "Šifre za GKM_PDVKNJIGA:" & vbCrLf

            s += "1972 1.Knjiga ulaznih faktura" & vbCrLf
            s += "1973 2.Knjiga uvoznih faktura" & vbCrLf
            s += "1974 3.Knjiga datih avansa" & vbCrLf
            s += "1975 4.Knjiga ulaznih internih faktura" & vbCrLf
            s += "2012 5.KUF - Poljoprivrednici" & vbCrLf
            s += "2009 6.Nije u KUF" & vbCrLf

            s += "1976 1.Knjiga izlaznih faktura" & vbCrLf
            s += "1977 2.Knjiga izvoznih faktura" & vbCrLf
            s += "1978 3.Knjiga primljenih avansa" & vbCrLf
            s += "1979 4.Knjiga izlaznih internih faktura" & vbCrLf
            s += "1992 5.KIF - Oslobođene PDV-a" & vbCrLf
            s += "2008 6.Nije u KIF" & vbCrLf
        ElseIf myPosiljalac = "tblPartneri" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "P_SIFRA (13) obavezno" & vbCrLf
            s += "P_JIB (13) obavezno za append/opcija za update" & vbCrLf
            s += "P_PIB_LK (13) obavezno za append/opcija za update" & vbCrLf
            s += "P_NAZIV (150) obavezno za append/opcija za update" & vbCrLf
            s += "P_ULICA (50) obavezno za append/opcija za update" & vbCrLf
            s += "P_ZIP (20) obavezno za append/opcija za update" & vbCrLf
            s += "P_TEL (20) opcija" & vbCrLf
            s += "P_FAX (20) opcija" & vbCrLf
            s += "P_MOB (20) opcija" & vbCrLf
            s += "P_EMAIL (50) opcija" & vbCrLf
            s += "P_TIP (3) opcija 254-Pravna, 255-Fizička, 256-Zaposleni" & vbCrLf
            s += "P_GRADID int obavezno za append (0 za Auto preko poš. broja)/opcija za update" & vbCrLf
            s += "P_USISTEMUPDV opcija 0-Ne 1-Da" & vbCrLf
            s += "P_KOEFPLATE opcija " & vbCrLf
            s += "P_BANKANAZIV (30) opcija " & vbCrLf
            s += "P_BANKARACUN (20) opcija " & vbCrLf
            s += "P_BANKA2NAZIV (30) opcija " & vbCrLf
            s += "P_BANKA2RACUN (20) opcija " & vbCrLf
            s += "P_NAPOMENA (100) opcija " & vbCrLf
            s += "P_MR_GOD (int) godine staža opcija " & vbCrLf
            s += "P_TIPPARTNERA (50) opcija " & vbCrLf
            s += "P_OBRJED (6) opcija " & vbCrLf
            s += "P_DOGOVORENIDPO (broj dana) opcija " & vbCrLf
            s += "P_LICNI_KOEF_ODBITKA (broj) opcija " & vbCrLf
            s += "P_MR_KOEF (broj) opcija " & vbCrLf
            s += "P_RADNOMJESTO (30) opcija " & vbCrLf
            s += "P_STRUCNASPREMA (30) opcija " & vbCrLf
            s += "P_SPOL (10) opcija " & vbCrLf
            s += "P_DOSAO (datum) opcija - datum zaposlenja" & vbCrLf
            s += "P_OTISAO (datum) opcija - datum odlaska" & vbCrLf
            s += "P_MR_AZUR (datum) opcija - datum promjene godina staža" & vbCrLf
            s += "P_ODJEL (30) opcija " & vbCrLf
            s += "P_SATIRADA (broj) opcija " & vbCrLf
            s += " " & vbCrLf
            s += "Obavezne Kolone:P_SIFRA " & vbCrLf
            s += "Kolone koje predstavljaju šifru (a ne opis): P_GRADID iz šifrarnici Gradovi (ili 0 za Auto po poš. broju), P_USISTEMUPDV 0 ili 1, P_OBRJED iz šifrarnici Obr.Jedinice" & vbCrLf
            s += "P_TIP 254 Pravno lice, 255-Fizičko lice, 256-Zaposleni" & vbCrLf
        ElseIf myPosiljalac = "tblStalnaSredstva" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "SS_SIFRA (13) obavezno" & vbCrLf
            s += "SS_NAZIV (100) obavezno append" & vbCrLf
            s += "SS_DATUMNAB (datum) obavezno appendnpr 01.12.2015" & vbCrLf
            s += "SS_OBRJED (6) obavezno appendšifra Obr.Jedinice" & vbCrLf
            s += "SS_NOMGRUPA (3) obavezno append šifra Nom.Grupe" & vbCrLf
            s += "SS_TEXT (2000) opcija dodani tekst/lokacija" & vbCrLf
        ElseIf myPosiljalac = "tblNormSta" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "NOS_SIFRA (13) obavezno" & vbCrLf
            s += "NOS_KOL  obavezno" & vbCrLf
            s += "NOS_VRSTASTAVKE 0 (opcija  0-Zavisni   1-Nezavisni)" & vbCrLf
        ElseIf myPosiljalac = "tbrNeRealSta" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "UGS_SIFRA (13) obavezno" & vbCrLf
            s += "UGS_TRAZENAKOLICINA  obavezno" & vbCrLf
            s += "UGS_UGOVORENAVPC  opcija" & vbCrLf
            s += "UGS_UGOVORENAMPC  opcija" & vbCrLf
            s += "UGS_POPUSTPOS_IZNOS  opcija" & vbCrLf
            s += "UGS_TIPPOPUSTA  opcija 0-Posto  1-KM" & vbCrLf
        ElseIf myPosiljalac = "tblSSMaster" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "SSM_SIFRA (13) obavezno" & vbCrLf
            s += "SSM_VN  vrsta naloga obavezno" & vbCrLf
            s += "SSM_NALOG  broj naloga XXXXXX obavezno" & vbCrLf
            s += "SSM_DATNALOG  datum naloga obavezno" & vbCrLf
            s += "SSM_DOK broj dokumenta obavezno" & vbCrLf
            s += "SSM_DATDOK  datum dokumenta obavezno" & vbCrLf
            s += "SSM_DUGUJE nabavna vrijednost  obavezno" & vbCrLf
            s += "SSM_POTRAZUJE otpisana vrijednost obavezno" & vbCrLf
            s += "SSM_OPIS opis knjiženja obavezno" & vbCrLf
        ElseIf myPosiljalac = "SSInventura" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "IS_SIFRA (13) obavezno" & vbCrLf
            s += "IS_STATUS obavezno  0-Nije provjereno  1-Provjereno  2-Prijedlog za rashod" & vbCrLf
            s += "IS_NAPOMENA obavezno" & vbCrLf
            s += "IS_OBRJED  obavezno" & vbCrLf
            s += "IS_RASHOD  obavezno 0-Ne  1-Da" & vbCrLf
            s += " " & vbCrLf
            s += "Sve kolone obavezne" & vbCrLf
            s += "IS_OBRJED je šifra obračunske jedinice" & vbCrLf
            s += "Kolona IS_STATUS i IS_RASHOD su brojevi" & vbCrLf
        ElseIf myPosiljalac = "tblSheme" Then
            s += "Kolone:" & vbCrLf & vbCrLf
            s += "SH_TEMPLATE (20) obavezno - Naziv Sheme/Vendor" & vbCrLf
            s += "SH_SHEMA (50) - opis knjiženja" & vbCrLf
            s += "SH_KONTO1 - Konto Dobavljaca/Kupca " & vbCrLf
            s += "SH_KONTO2 - Konto Troška/Prihoda" & vbCrLf
            s += "SH_KONTO3 - Konto PDV" & vbCrLf
            s += "SH_PARTNER - Šifra Kupca/Dobavljača" & vbCrLf
            s += "SH_AKTIVNO - 0 KIF šema,  1 KUF šema" & vbCrLf
            s += "SH_OBRJED - Šifra Obr. Jednice" & vbCrLf
            s += "SH_ODBITNIPDV - 0 Ne,  1 Da" & vbCrLf
            s += "SH_TROSAK2 - Konto troška 2" & vbCrLf
        ElseIf myPosiljalac = "tblUgovoriOD" Then
            s += "Obavezne Kolone:" & vbCrLf & vbCrLf
            s += "UG_BROJ (30) obavezno - Broj ugovora" & vbCrLf
            s += "UG_DATUM (datum) obavezno - Datum ugovora" & vbCrLf
            s += "UG_PARTNER (13) obavezno - Šifra Fizičkog lica" & vbCrLf
            s += "UG_BRUTO (broj) obavezno - Bruto iznos naknade" & vbCrLf
            s += "UG_PIOPOSTO (broj) obavezno - Postotak za PIO" & vbCrLf
            s += "UG_ZDRPOSTO (broj) obavezno - Postotak za Zdravstvo" & vbCrLf
            s += "UG_POREZPOSTO (broj) obavezno - Postotak za Porez" & vbCrLf
            s += "UG_OLAKSICAPOSTO (broj) obavezno - Postotak za Olakšicu" & vbCrLf
            s += "" & vbCrLf
            s += "Opcijalne Kolone:" & vbCrLf & vbCrLf
            s += "UG_VD - Vrsta obračuna (broj): 0-Ugovor od Djelu, 1-Autorski Honorar, 2-ASD " & vbCrLf
            s += "UG_ENTITET - Entitet (broj): 0-Federacija BH, 1-RS" & vbCrLf
            s += "UG_OBRJED - Šifra Obr.Jedinice " & vbCrLf
            s += "UG_NAPOMENA (50)" & vbCrLf
            s += "UG_DATUMZAVRSETKA - Datum" & vbCrLf
            s += "UG_DATUMISPLATE - Datum" & vbCrLf
            s += "UG_NAZIVPOSLA (50)" & vbCrLf
            s += "UG_VRSTAPOSLA (broj): " & vbCrLf
            s += "1 - Privremeni i povremeni poslovi " & vbCrLf
            s += "2 - Stručno osposobljavanje za rad bez zasnivanja radnog odnosa" & vbCrLf
            s += "3 - Praktična nastava i vježbe" & vbCrLf
            s += "4 - Rad za opće dobro u skladu s općim propisom" & vbCrLf
            s += "5 - Drugi angažmani u skladu sa važećim propisima" & vbCrLf
        ElseIf myPosiljalac = "Virmani" Then
            s += "Obavezne kolone:" & vbCrLf & vbCrLf
            s += "Racun" & vbCrLf
            s += "VrstaPrihoda" & vbCrLf
            s += "Iznos" & vbCrLf
        ElseIf myPosiljalac = "tblPlaKrediti" Then
            s += "Obavezne kolone za Dodavanje/Append:" & vbCrLf & vbCrLf
            s += "KR_KREDITORID - Šifra iz Šifrarnika Partnera" & vbCrLf
            s += "KR_RADNIKID - Šifra iz Šifrarnika Zaposleni/Partnera" & vbCrLf
            s += "KR_POZIVNABROJ" & vbCrLf
            s += "KR_OPIS" & vbCrLf
            s += "KR_POCETNOSTANJE" & vbCrLf
            s += "KR_IZNOSRATE" & vbCrLf
            s += "KR_KAOPOSTOTAK 0-Ne  1-Da" & vbCrLf
            s += "KR_DODAJESENAPOCETNO 0-Ne  1-Da" & vbCrLf
            s += "KR_AKTIVNO  0-Ne  1-Da" & vbCrLf
            s += "" & vbCrLf
            s += "Obavezne kolone za Ažuriranje/Update statusa Aktivno:" & vbCrLf & vbCrLf
            s += "KR_ID - ID Kredita, potrebno ga prikazati u šifrarniku kredita jer je skrivena kolona" & vbCrLf
            s += "KR_AKTIVNO  0-Ne  1-Da" & vbCrLf
        End If
        MyNotePad(s)

    End Sub
    ''' <summary>
    ''' IPI import. It reads every worksheet rather than the selection, resolves a partner code for
    ''' each recognised sheet, and uploads the whole set in one service call. Progress is reported
    ''' through the form caption.
    ''' </summary>
    Private Sub Procesiraj_IPI()
        Text = "Početak..."
        Dim worksheet As Worksheet
        Dim selection As CellRange
        Dim ds As New DataSet("DS")
        Dim dtSheet As DataTable
        Dim sb As New System.Text.StringBuilder

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim ii As Integer = 0
        Dim iFields As Integer = 0

        Text = "Čitanje Excel..."
        ' Each sheet becomes one table named after the sheet and covering its used data range.
        ' With no header row, column names are generated and the first sheet row is table row 0.
        ' The third argument makes every column text, so trimmed strings and partner codes can
        ' later be written into any cell.
        For Each worksheet In RennovelExcel.Document.Worksheets
            dtSheet = New DataTable(worksheet.Name)
            selection = worksheet.GetDataRange()
            dtSheet = worksheet.CreateDataTable(selection, False, True)
            Dim exporter As DataTableExporter = worksheet.CreateDataTableExporter(selection, dtSheet, False)
            exporter.Export()
            dtSheet.TableName = worksheet.Name
            ds.Tables.Add(dtSheet)
            dtSheet.Dispose()
            Text = "Priprema Sheet..." & worksheet.Name
        Next
        ' Marks the freshly exported rows as unchanged before the cleaning pass.
        ds.AcceptChanges()

        Text = "Provjera Stringova..."
        ' Every cell of every table is passed through NullToPrazno, trimmed and written back, so
        ' the fixed-position reads below compare trimmed text.
        For i = 0 To ds.Tables.Count - 1
            For ii = 0 To ds.Tables(i).Rows.Count - 1
                For j = 0 To ds.Tables(i).Columns.Count - 1
                    ds.Tables(i).Rows(ii).Item(j) = NullToPrazno(ds.Tables(i).Rows(ii).Item(j)).Trim()
                Next
            Next
        Next

        sb = Nothing
        sb = New System.Text.StringBuilder

        Dim sPartnerSIF As String = ""
        Dim sPartnerNaziv As String = ""
        Dim sPartnerJib As String = ""
        Dim sPartnerPdv As String = ""

        ' Only sheets with exactly 17 or 27 columns are treated as documents carrying a partner
        ' block, and every other sheet is uploaded unchanged. The partner fields sit at fixed
        ' zero-based positions that depend on the width, so such a sheet needs at least 11 rows or
        ' the reads throw.
        For i = 0 To ds.Tables.Count - 1
            iFields = ds.Tables(i).Columns.Count
            If iFields = 17 Or iFields = 27 Then
                sPartnerSIF = ""
                sPartnerNaziv = ""
                sPartnerJib = ""
                sPartnerPdv = ""
                ' Example: on a 27-column sheet the name is read from row 4, column 12, the JIB
                ' from row 9, column 15, and the PDV number from row 10, column 15. A 17-column
                ' sheet uses columns 8, 10 and 10 in the same rows.
                Select Case iFields
                    Case 17
                        sPartnerNaziv = ds.Tables(i).Rows(4).Item(8)
                        sPartnerJib = ds.Tables(i).Rows(9).Item(10)
                        sPartnerPdv = ds.Tables(i).Rows(10).Item(10)
                    Case 27
                        sPartnerNaziv = ds.Tables(i).Rows(4).Item(12)
                        sPartnerJib = ds.Tables(i).Rows(9).Item(15)
                        sPartnerPdv = ds.Tables(i).Rows(10).Item(15)
                End Select

                ' The lookup falls through three keys in order: JIB, then P_PIB_LK with the PDV
                ' number, then exact P_NAZIV. Each is tried only while no code has been found and
                ' only when its source cell is not empty. Single quotes are doubled so the value
                ' stays a valid DataTable.Select literal. The loop takes the first matching row
                ' and exits.
                If sPartnerSIF = "" And sPartnerJib <> "" Then
                    Dim rows = classPartneri.cachePartneri.Select("P_JIB='" & Replace(sPartnerJib, "'", "''") & "'")
                    For irow = 0 To rows.Length - 1
                        sPartnerSIF = rows(irow)("P_SIFRA")
                        Exit For
                    Next irow
                End If

                If sPartnerSIF = "" And sPartnerPdv <> "" Then
                    Dim rows = classPartneri.cachePartneri.Select("P_PIB_LK='" & Replace(sPartnerPdv, "'", "''") & "'")
                    For irow = 0 To rows.Length - 1
                        sPartnerSIF = rows(irow)("P_SIFRA")
                        Exit For
                    Next irow
                End If

                If sPartnerSIF = "" And sPartnerNaziv <> "" Then
                    Dim rows = classPartneri.cachePartneri.Select("P_NAZIV='" & Replace(sPartnerNaziv, "'", "''") & "'")
                    For irow = 0 To rows.Length - 1
                        sPartnerSIF = rows(irow)("P_SIFRA")
                        Exit For
                    Next irow
                End If
                ' An unresolved partner adds one line to sb. A resolved code overwrites row 0,
                ' column 1 of that sheet's table, so the service receives the code in that cell.
                If sPartnerSIF = "" Then
                    sb.AppendLine("Partner nije pronađen u bazi: " & sPartnerNaziv)
                Else
                    ds.Tables(i).Rows(0).Item(1) = sPartnerSIF
                End If
            End If
        Next
        ds.AcceptChanges()
        ' Any unresolved partner stops the whole import. All the messages are shown together and
        ' nothing is sent.
        Dim sGreske As String = NullToPrazno(sb.ToString).Trim
        If sGreske <> "" Then

            MyNotePad(sGreske)

            Exit Sub
        End If

        Dim strError As String = ""

        ' Credentials come from the auto-login globals, and the address comes from
        ' Get_BL_Service_URI, replacing the client's configured endpoint address.
        Dim wservis As New CloudRMServisi4.CloudRMServisi4Client()
        wservis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wservis.ClientCredentials.UserName.Password = gAutoLoginPassword
        wservis.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        'Normally Using...End Using should be used but enclosing the service in a Using...End Using
        'block caused and additional exception that masked the original exception.
        Dim success As Boolean = False
        Try
            ' The whole DataSet, including sheets without a partner block, is sent with
            ' gFirmaGUID. An empty returned string means success.
            strError = wservis.ImportExcelIPI(gFirmaGUID, ds)
            wservis.Close()
            success = True
            ds.Dispose()
        Catch ex As Exception
            ' An exception's full text becomes the error message. Finally then aborts the channel,
            ' because a faulted WCF channel cannot be closed normally; Close is reached only on
            ' the success path.
            strError = ex.ToString
        Finally
            If Not success Then
                wservis.Abort()
            End If
        End Try

        ' Service errors and exception text are both shown as a warning, and the form stays open.
        ' On success, the form closes only when a myCallBack was supplied.
        If strError <> "" Then
            WarningMessage(strError)
        Else
            If myCallBack IsNot Nothing Then
                myCallBack.Invoke()
                Me.Close()
            End If
        End If


    End Sub

End Class
