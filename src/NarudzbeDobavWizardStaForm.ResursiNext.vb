' Implements a two-step wizard form for entering lines for new articles. In step 0 the
' Proizvodjac, Uvoznik, Grupa, Marka and Brend grids are filled from classPolitike and get
' check-mark selection. The first Next turns the checked keys into comma-separated lists and
' passes them to classServisiRM.NarudzbeDobav_Wizard. It then overlays values from doneseniDT and
' summed stock from the returned "Stanja" table onto the article rows, and shows the article
' panel. The second Next saves through SnimiNarudzbu, invokes the callback and closes; myStep
' decides which branch runs.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports System.Data.SqlClient

Partial Public Class NarudzbeDobavWizardStaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' PopulateGridova replaces each table with one from classPolitike and binds it to its grid;
    ''' the instances created here only keep the fields non-null until then.
    ''' </summary>
    Dim DTProizvodjac As New DataTable, DTUvoznik As New DataTable, DTGrupa As New DataTable, DTMarka As New DataTable, DTBrend As New DataTable
    ''' <summary>
    ''' Holds 0 while the selection grids are shown and 1 once the article list is on screen;
    ''' btnNext_Click branches on this value.
    ''' </summary>
    Dim myStep As Integer = 0
    Dim myRowIndex As Int32 = 0
    ''' <summary>
    ''' Set to True only from the moment the service dataset arrives until PostaviStvariZaArtikal
    ''' returns for the first focused article.
    ''' </summary>
    Dim isLoading As Boolean = False
    ''' <summary>
    ''' Full path of an XML file under the current user's Documents folder.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_NarDobavWizForm_GV.xml"
    ''' <summary>
    ''' Only the setter exists, so callers can hand in a delegate but never read it back. The
    ''' delegate is invoked only after SnimiNarudzbu succeeds; when it is Nothing, the call is
    ''' skipped.
    ''' </summary>
    Friend WriteOnly Property RepopulateCallback() As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            _RepopulateCallback = value
        End Set
    End Property

    ''' <summary>
    ''' The Nothing check covers a form closed before DTStavke was ever created.
    ''' </summary>
    Private Sub NarudzbeDobavWizardStaForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If DTStavke IsNot Nothing Then
            DTStavke.Clear()
            DTStavke.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' PopulateGridova must run before the first Next click, because it creates the selection
    ''' objects whose SelectedCount btnNext reads.
    ''' </summary>
    Private Sub NarudzbeDobavWizardStaForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGridova()
        PopulateComboOpcije()
    End Sub

    ''' <summary>
    ''' classRMOffLine.CreateStructure runs only when its created flag is still False. The formats
    ''' are then built as "n" plus a digit count: with gK = 3, quantities get "n3", meaning three
    ''' decimals. Quantity columns use gK, the SKC_NC and SKC_FC columns use gNC, and the CIJENABEZ
    ''' columns use gZ.
    ''' </summary>
    Sub New()
        InitializeComponent()
        If classRMOffLine.cachoRM_Created = False Then classRMOffLine.CreateStructure()
        LoadUserSettings()
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        ' Display format, edit format, mask and precision all get gK, so the value shown and the
        ' value typed carry the same number of decimals.
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        Me.ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        Me.ceKolicina.Properties.Mask.EditMask = "n" & gK
        Me.ceKolicina.Properties.Precision = gK
        Me.colStanje.DisplayFormat.FormatString = "n" & gK
        Me.colUlazi.DisplayFormat.FormatString = "n" & gK
        Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n" & gK
        Me.colIZLAZI.DisplayFormat.FormatString = "n" & gK
        Me.colPREDRACUNI.DisplayFormat.FormatString = "n" & gK
        Me.colSTANJEZamjenski.DisplayFormat.FormatString = "n" & gK
        Me.colSKC_FC.DisplayFormat.FormatString = "n" & gNC
        Me.colSKC_NC.DisplayFormat.FormatString = "n" & gNC
        Me.colSKC_NCZamjenski.DisplayFormat.FormatString = "n" & gNC
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatString = "n" & gZ
        Me.colSKC_CIJENABEZZamjenski.DisplayFormat.FormatString = "n" & gZ
    End Sub

    ''' <summary>
    ''' Every caption comes from LR(id, second argument); the same id is reused wherever the text
    ''' repeats, e.g. 181 for each code column.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(2809, -1)            'Unos stavki dostavljača za nove artikle
        Me.btnIzlaz.Text = LR(56, 1)             'Izlaz
        Me.btnNext.Text = LR(357, 0)             'Next
        'Proizvodjac
        Me.col_ProizvodjacID.Caption = LR(181, -1)            'Šifra
        Me.col_ProizvodjacNaziv.Caption = LR(344, -1)         'Naziv proizvođača
        'Uvoznik
        Me.colUvoznikID.Caption = LR(181, -1)                 'Šifra
        Me.colUvoznikNaziv.Caption = LR(1908, -1)             'Naziv uvoznika
        'Grupa
        Me.col_GrupaNaziv.Caption = LR(341, -1)               'Grupa artikala
        Me.col_KategorijaNaziv.Caption = LR(1125, -1)         'Kategorija
        'Marka
        Me.col_ART_MARKA.Caption = LR(436, -1)
        'Brend
        Me.col_ART_BREND.Caption = LR(137, -1)

        Me.GWProizvodjaci.ViewCaption = LR(344, -1)           'Lista proizvođača
        Me.GVGrupe.ViewCaption = LR(1703, -1)                 'Lista grupa/kategorija
        Me.GVMarka.ViewCaption = LR(436, -1)                  'Marka
        Me.GVBrend.ViewCaption = LR(137, -1)                  'Brend
        Me.GVUvoznik.ViewCaption = LR(1908, -1)               'Lista uvoznika

        lblKolicina.Text = LR(929, -1)  'Količina
        lblKolNeisporuceno.Text = LR(3016, -1)
        lblDatumZadnje.Text = LR(1214, -1)

        Me.colART_SIFRA.Caption = LR(181, -1)                   'Šifra
        Me.colART_KATBR.Caption = LR(340, -1)                   'kat.Broj
        Me.colART_NAZIV.Caption = LR(1118, -1)                  'Naziv robe
        Me.colRMS_IZLAZ.Caption = LR(929, -1)                   'Količina
        ' Appending " #" keeps this column's caption distinct from colAGP_NAZIV, which uses the
        ' same LR(341) text.
        Me.colART_GRUPA.Caption = LR(341, -1) & " #"                   'Grupa
        Me.colAGP_NAZIV.Caption = LR(341, -1)                   'Grupa - tekst kod nove šifre
        Me.colART_ZAMJENSKI.Caption = LR(2636, -1)              'zamjenski artikal
        Me.colART_MARKA.Caption = LR(436, -1)                   'marka
        Me.colART_RANG.Caption = LR(437, -1)                    'rang
        Me.colART_BREND.Caption = LR(137, -1)                   'Brend
        Me.colART_ORGBROJ.Caption = LR(478, -1)                 'org.broj
        Me.colSKC_NC.Caption = LR(1081, -1)                     '(NB)
        Me.colSKC_CIJENABEZ.Caption = LR(1215, -1)              '(NC)
        Me.colSKC_FC.Caption = LR(1206, -1)
        Me.colSKC_FV.Caption = LR(1204, -1)                     '(FV)
        Me.colPRODAJA.Caption = LR(2912, -1)
        Me.colRASPOLOZIVO2.Caption = LR(1500, -1)               'Raspoloživo
        Me.colSKLADISTE.Caption = LR(1040, -1)                  'skladiste
        Me.colStanje.Caption = LR(921, -1)                      ' Stanje
        Me.colUlazi.Caption = LR(209, -1)                       'Ulazi od dobavljaca
        Me.colPREDRACUNI.Caption = LR(1499, -1)                 'Izlazi po predracunima
        Me.colIZLAZI.Caption = LR(56, -1)                       'izlazi po otpremnicama
        Me.colRASPOLOZIVO.Caption = LR(1500, -1)                'Raspoloživo
        Me.colSIFRAZamjenski.Caption = LR(181, -1)              'Šifra
        Me.colART_KATBRZamjenski.Caption = LR(340, -1)          'kat.Broj
        Me.colNAZIVZamjenski.Caption = LR(1118, -1)             'Naziv robe
        Me.colSTANJEZamjenski.Caption = LR(921, -1)             ' Stanje
        Me.colSKC_NCZamjenski.Caption = LR(1081, -1)            'vlast.cijena
        Me.colSKC_CIJENABEZZamjenski.Caption = LR(1215, -1)     'cijena sa popustom
        Me.colGRUPAUZamjenskim.Caption = LR(341, -1)            'grupa
        Me.GVZamjenski.ViewCaption = LR(2636, -1)               'Zamjenske alternative

    End Sub

    ''' <summary>
    ''' The same five steps repeat for each grid: load the table, bind it, and attach a
    ''' GridCheckMarkSelection. Its check column is then moved to the first position and fixed at 30
    ''' pixels wide, with auto-filter turned off for that column.
    ''' </summary>
    Private Sub PopulateGridova()
        Dim ClassPolict As New classPolitike

        DTProizvodjac = ClassPolict.PopulateGridProizvodjaciLINQ
        Me.GCProizvodjaci.DataSource = DTProizvodjac
        selektProizv = New GridCheckMarkSelection(Me.GWProizvodjaci, False)
        selektProizv.CheckMarkColumn.VisibleIndex = 0
        selektProizv.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektProizv.CheckMarkColumn.Width = 30
        selektProizv.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        DTGrupa = ClassPolict.PopulateGridGrupeLINQ
        Me.GCGrupe.DataSource = DTGrupa
        selektGrupe = New GridCheckMarkSelection(Me.GVGrupe, False)
        selektGrupe.CheckMarkColumn.VisibleIndex = 0
        selektGrupe.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektGrupe.CheckMarkColumn.Width = 30
        selektGrupe.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False

        DTMarka = ClassPolict.PopulateGridMarkaLINQ
        Me.GCMarka.DataSource = DTMarka
        selektMarka = New GridCheckMarkSelection(Me.GVMarka, False)
        selektMarka.CheckMarkColumn.VisibleIndex = 0
        selektMarka.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektMarka.CheckMarkColumn.Width = 30
        selektMarka.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False

        DTBrend = ClassPolict.PopulateGridBrendLINQ()
        Me.GCBrend.DataSource = DTBrend
        selektBrend = New GridCheckMarkSelection(Me.GVBrend, False)
        selektBrend.CheckMarkColumn.VisibleIndex = 0
        selektBrend.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektBrend.CheckMarkColumn.Width = 30
        selektBrend.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False

        DTUvoznik = ClassPolict.PopulateGridUvoznikLINQ
        Me.GCUvoznik.DataSource = DTUvoznik
        selektUvoznik = New GridCheckMarkSelection(Me.GVUvoznik, False)
        selektUvoznik.CheckMarkColumn.VisibleIndex = 0
        selektUvoznik.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektUvoznik.CheckMarkColumn.Width = 30
        selektUvoznik.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' With myStep = 0, the first branch builds the article list. Any later click saves the order.
    ''' </summary>
    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        If myStep = 0 Then
            ' At least one row must be checked in one of the five grids; otherwise a warning is
            ' shown and the form stays on step 0.
            If selektBrend.SelectedCount = 0 AndAlso selektGrupe.SelectedCount = 0 AndAlso selektMarka.SelectedCount = 0 AndAlso selektProizv.SelectedCount = 0 AndAlso selektUvoznik.SelectedCount = 0 Then
                WarningMessage(LR(175, -1))
                Exit Sub
            End If

            Dim DataRed As DataRow
            Dim i As Integer = 0
            Dim ProizvCSV As String = "", GrupaCSV As String = "", MarkaCSV As String = "", BrendCSV As String = "", UvozCSV As String = ""
            ' One builder is reused for all five lists and cleared after each. A comma is added
            ' only before items after the first: checked P_SIFRA values A and B give 'A','B', and
            ' no checked rows give an empty string.
            Dim sb As New System.Text.StringBuilder

            ' Rows are visited by view row index, and the checked state is read from the
            ' "CheckMarkSelection" cell of each row.
            For i = 0 To Me.GWProizvodjaci.RowCount - 1 Step 1
                DataRed = Me.GWProizvodjaci.GetDataRow(i)
                Dim valuemark As Object = Me.GWProizvodjaci.GetRowCellValue(i, "CheckMarkSelection")
                If Not valuemark Is Nothing AndAlso CBool(valuemark) Then
                    If Not sb.Length = 0 Then
                        sb.Append(",'" & DataRed("P_SIFRA") & "'")
                    Else
                        sb.Append("'" & DataRed("P_SIFRA") & "'")
                    End If
                End If
            Next
            ProizvCSV = sb.ToString
            sb.Clear()

            ' Uvoznik rows also contribute their P_SIFRA column, quoted the same way as
            ' Proizvodjac.
            For i = 0 To Me.GVUvoznik.RowCount - 1 Step 1
                DataRed = Me.GVUvoznik.GetDataRow(i)
                Dim valuemark As Object = Me.GVUvoznik.GetRowCellValue(i, "CheckMarkSelection")
                If Not valuemark Is Nothing AndAlso CBool(valuemark) Then
                    If Not sb.Length = 0 Then
                        sb.Append(",'" & DataRed("P_SIFRA") & "'")
                    Else
                        sb.Append("'" & DataRed("P_SIFRA") & "'")
                    End If
                End If
            Next
            UvozCSV = sb.ToString
            sb.Clear()

            ' Group ids are appended without quotes, e.g. AGP_ID 3 and 7 give 3,7.
            For i = 0 To Me.GVGrupe.RowCount - 1 Step 1
                DataRed = Me.GVGrupe.GetDataRow(i)
                Dim valuemark As Object = Me.GVGrupe.GetRowCellValue(i, "CheckMarkSelection")
                If Not valuemark Is Nothing Then
                    If CBool(valuemark) Then
                        If Not sb.Length = 0 Then
                            sb.Append("," & DataRed("AGP_ID"))
                        Else
                            sb.Append(DataRed("AGP_ID"))
                        End If
                    End If
                End If
            Next
            GrupaCSV = sb.ToString
            sb.Clear()

            ' Marka and Brend values are quoted text, like the P_SIFRA lists.
            For i = 0 To Me.GVMarka.RowCount - 1 Step 1
                DataRed = Me.GVMarka.GetDataRow(i)
                Dim valuemark As Object = Me.GVMarka.GetRowCellValue(i, "CheckMarkSelection")
                If Not valuemark Is Nothing Then
                    If CBool(valuemark) Then
                        If Not sb.Length = 0 Then
                            sb.Append(",'" & DataRed("ART_MARKA") & "'")
                        Else
                            sb.Append("'" & DataRed("ART_MARKA") & "'")
                        End If
                    End If
                End If
            Next
            MarkaCSV = sb.ToString
            sb.Clear()

            For i = 0 To Me.GVBrend.RowCount - 1 Step 1
                DataRed = Me.GVBrend.GetDataRow(i)
                Dim valuemark As Object = Me.GVBrend.GetRowCellValue(i, "CheckMarkSelection")
                If Not valuemark Is Nothing Then
                    If CBool(valuemark) Then
                        If Not sb.Length = 0 Then
                            sb.Append(",'" & DataRed("ART_BREND") & "'")
                        Else
                            sb.Append("'" & DataRed("ART_BREND") & "'")
                        End If
                    End If
                End If
            Next
            BrendCSV = sb.ToString
            sb.Clear()


            SetHourGlass(True)
            ' The empty DataSet is replaced at once by the service result. Table 0 holds the
            ' article rows; the table named "Stanja" holds the stock rows used below.
            globDS = New DataSet("Stavke")
            globDS = classServisiRM.NarudzbeDobav_Wizard(myDobavljac, ProizvCSV, myKonto, UvozCSV, GrupaCSV, MarkaCSV, BrendCSV, myNaDan)

            isLoading = True

            Dim rowZaSve As DataRow = Nothing
            ' When the service returns no tables, GCArtikli keeps its previous DataSource.
            If globDS.Tables.Count > 0 Then
                'Postavi vrijednosti ako ima kolona u stavkama

                If doneseniDT IsNot Nothing Then
                    ' The lookup into doneseniDT runs only when it has rows.
                    If doneseniDT.Rows.Count > 0 Then
                        ' The key on RMS_SIFRA lets Rows.Find match each article by its ART_SIFRA.
                        doneseniDT.PrimaryKey = New DataColumn() {doneseniDT.Columns("RMS_SIFRA")}
                        If globDS.Tables(0).Rows.Count > 0 Then
                            For i = 0 To globDS.Tables(0).Rows.Count - 1 Step 1
                                rowZaSve = doneseniDT.Rows.Find(globDS.Tables(0).Rows(i)("ART_SIFRA"))
                                If Not rowZaSve Is Nothing Then
                                    ' Worked case: with RMS_FC 10 and RMS_POS_UDIOZAVODA 4, the
                                    ' article gets SKC_FC from 10 with gNC digits, SKC_FV from 10
                                    ' × 4 = 40 with 2 digits, and RMS_IZLAZ from 4 with gK digits.
                                    globDS.Tables(0).Rows(i)("SKC_FC") = FMDec(rowZaSve("RMS_FC"), gNC)
                                    globDS.Tables(0).Rows(i)("SKC_FV") = FMDec(rowZaSve("RMS_FC") * rowZaSve("RMS_POS_UDIOZAVODA"), 2)
                                    globDS.Tables(0).Rows(i)("RMS_IZLAZ") = FMDec(rowZaSve("RMS_POS_UDIOZAVODA"), gK)
                                    ' The matched doneseniDT row is also changed here; the
                                    ' AcceptChanges on doneseniDT below commits this change.
                                    rowZaSve("RMS_POREZ") = -423180
                                End If
                            Next
                        End If
                        ' Committing makes the overlaid values part of the rows' original state,
                        ' so they do not show up as pending changes.
                        globDS.Tables(0).AcceptChanges()
                    End If
                    doneseniDT.AcceptChanges()
                End If
                If globDS.Tables(0).Rows.Count > 0 Then
                    Dim dtStanja As New DataTable
                    Dim ds As New DataSetHelper
                    ' Groups the Stanja rows by RMS_SIFRA and sums both columns. Two rows for one
                    ' code with RASPOLOZIVO 5 and 3 give RASP 8. The primary key set next allows
                    ' one Find per article.
                    dtStanja = ds.SelectGroupByInto("NovaStanja", globDS.Tables("Stanja"), "RMS_SIFRA,SUM(RASPOLOZIVO) RASP,SUM(PRODAJA) PROD", "", "RMS_SIFRA")
                    dtStanja.PrimaryKey = New DataColumn() {dtStanja.Columns("RMS_SIFRA")}
                    For i = 0 To globDS.Tables(0).Rows.Count - 1 Step 1
                        rowZaSve = dtStanja.Rows.Find(globDS.Tables(0).Rows(i)("ART_SIFRA"))
                        If Not rowZaSve Is Nothing Then
                            ' Articles with no stock rows keep the PRODAJA and RASPOLOZIVO values
                            ' returned by the service.
                            globDS.Tables(0).Rows(i)("PRODAJA") = FMDec(rowZaSve("PROD"), 2)
                            globDS.Tables(0).Rows(i)("RASPOLOZIVO") = FMDec(rowZaSve("RASP"), 2)
                        End If
                    Next
                    globDS.Tables(0).AcceptChanges()
                    If Not dtStanja Is Nothing Then
                        dtStanja.Dispose()
                    End If
                End If
                Me.GCArtikli.DataSource = globDS.Tables(0)
            End If
            ' The first article is selected and focused only when the grid has rows;
            ' PostaviStvariZaArtikal is called either way, with the focused row's ART_SIFRA value.
            If Me.GVArtikli.RowCount > 0 Then
                Me.GVArtikli.SelectRow(0)
                Me.GVArtikli.FocusedRowHandle = 0
            End If
            PostaviStvariZaArtikal(Me.GVArtikli.GetFocusedRowCellValue(colART_SIFRA))
            isLoading = False

            ' The article panel is placed at the top-left corner of the form and made visible.
            ' Four of the selection grids are disabled, so the choices that produced the list can
            ' no longer be changed.
            Me.pnlStavke.Location = New Point(12, 12)
            Me.pnlStavke.Visible = True

            Me.GCGrupe.Enabled = False
            Me.GCProizvodjaci.Enabled = False
            Me.GCUvoznik.Enabled = False
            Me.GCMarka.Enabled = False

            myStep = 1
            ' The new caption marks the switch to the save step; myStep is already 1, so the next
            ' click takes the Else branch.
            Me.btnNext.Text = LR(162, 0)
            Me.ceKolicina.Focus()
            Me.ceKolicina.SelectAll()
            SetHourGlass(False)
        Else
            ' The form closes only when SnimiNarudzbu returns True; on False it stays open at step
            ' 1 with the entered data.
            If SnimiNarudzbu() Then
                If Not _RepopulateCallback Is Nothing Then
                    _RepopulateCallback.Invoke("Vratia se Ivo")
                End If
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' In the listed grids, Enter is replaced by a Tab keystroke so focus moves on to the next
    ''' control. Setting e.Handled keeps the grid from also processing the original Enter.
    ''' </summary>
    Private Sub GControl_ProcessGridKey(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GCProizvodjaci.ProcessGridKey, GCGrupe.ProcessGridKey, GCMarka.ProcessGridKey, GCBrend.ProcessGridKey, GCArtikli.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

End Class
