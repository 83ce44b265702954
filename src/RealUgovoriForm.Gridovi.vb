' Drives a contract screen built as a master–detail chain. Objects (objekti) load first, then the
' contracts of the focused object, then several detail grids for the focused contract: premises,
' Eurostat entries, documents and alerts. PopulateGridObjekti must run before PopulateGrid,
' because PopulateGrid reads the focused row of GCObjekti. Each detail loader reads the focused
' contract's ID from GView and calls the CloudReal service with a fresh client. The shared
' isLockedWindow state switches the print button to saving and the exit button to cancelling an
' edit. ButtonsEnabled gates the row buttons on the row counts of dvObjekti and dvMain.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting

Partial Public Class RealUgovoriForm
  Inherits DevExpress.XtraEditors.XtraForm

  Friend myPosiljalac As String = ""
  ''' <summary>
  ''' Field initializers run before the constructor calls InitializeComponent, so the path is built
  ''' from Name as it stands at that point, under the user's MyDocuments folder.
  ''' </summary>
  Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_" & Name & "_GV.xml"
  Private MyID As Integer = 0
  Private MyPosID As Integer = 0
  Private MyOstaleID As Integer = 0
  Private MyEurostatID As Integer = 0
  Private MyAlertID As Integer = 0
  Private MyDDC As Integer = 0
  ''' <summary>
  ''' Both datasets are replaced on every reload; the grids bind to DataViews created over their
  ''' first table, not to the datasets themselves.
  ''' </summary>
  Private dsObjekti As New DataSet
  Private dsMain As New DataSet
  Private MyTip As String = LR(2701) 'Skladište
  ''' <summary>
  ''' Strings are immutable, so MyTip2 keeps the initial text even if MyTip is later reassigned.
  ''' </summary>
  Private MyTip2 As String = MyTip
  Private MyTitle As String = LR(523) 'Ugovori
  '-------------------------------------------------------------------
  Public Sub New()

    InitializeComponent()
    ' The format string is built from gZ. For example, a gZ of 2 gives "n2", which shows 1234.5 as
    ' 1,234.50, with grouping and separators set by the current culture.
    col_Cijena.DisplayFormat.FormatString = "n" & CStr(gZ)
    col_CijenaRez.DisplayFormat.FormatString = "n" & CStr(gZ)

    ' Display, edit, mask and precision all use the same gZ so the digits a user can type match
    ' what is shown and stored.
    ceCijena.Properties.DisplayFormat.FormatString = "n" & CStr(gZ)
    ceCijena.Properties.EditFormat.FormatString = "n" & CStr(gZ)
    ceCijena.Properties.Mask.EditMask = "n" & CStr(gZ)
    ceCijena.Properties.Precision = gZ

    ceCijena.Properties.DisplayFormat.FormatString = "n" & CStr(gZ)
    ceCijena.Properties.EditFormat.FormatString = "n" & CStr(gZ)
    ceCijena.Properties.Mask.EditMask = "n" & CStr(gZ)
    ceCijena.Properties.Precision = gZ

  End Sub

#Region "Buttons"
  ''' <summary>
  ''' Enable ili disable gumbi za stavke
  ''' </summary>
  Private Sub ButtonsEnabled()

    ' With no object rows, all four buttons are turned off, including Novi, and Exit Sub skips the
    ' later checks.
    If dvObjekti.Count = 0 Then
      btnNovi.Enabled = False
      btnIzmjeni.Enabled = False
      btnBrisi.Enabled = False
      btnPrintaj.Enabled = False
      Exit Sub
    End If

    ' Objects exist but the contract view is empty: only the three row-bound buttons are turned
    ' off, and Novi keeps its current state.
    If dvMain.Count = 0 Then
      btnIzmjeni.Enabled = False
      btnBrisi.Enabled = False
      btnPrintaj.Enabled = False
      Exit Sub
    End If

    ' Reached only when both views have rows.
    btnIzmjeni.Enabled = True
    btnBrisi.Enabled = True
    btnPrintaj.Enabled = True

  End Sub
#End Region

#Region "Resursi"
  Private Sub Resursi()

    Text = MyTitle
    ' Makes Esc run btnIzlaz_Click, which either cancels an open edit or closes the form.
    CancelButton = btnIzlaz

    lblTIP.Text = MyTip 'Skladište


    'Izbornici

    btnNovi.Text = LR(157, 0) 'Novi
    btnIzmjeni.Text = LR(158, 0) 'Izmjeni
    btnPrintaj.Text = LR(160, 0) 'Štampaj
    btnBrisi.Text = LR(159, 0) 'Brisi
    btnIzlaz.Text = LR(56, 1) 'Izlaz


    ' col_UgovorBroj and col_ObjekatID below share the same LR(369) caption.
    col_UgovorID.Caption = "ID"
    col_UgovorBroj.Caption = LR(369) 'Broj
    col_UgovorDatum.Caption = LR(261) 'Datum
    col_ZakupacOpis.Caption = LR(524) 'Zakupac    
    col_PoslovniOpis.Caption = LR(2243) 'Poslovni prostori
    col_DatumZavrsetka.Caption = LR(528) 'Datum zavrsetka
    col_StatusOpis.Caption = LR(462) 'Status
    col_OstaleUsluge.Caption = LR(525) 'Ostale usluge
    col_VrstaFakturisanja.Caption = LR(529) 'Vrsta fakturisanja
    col_VrstaDjelatnosti.Caption = LR(2284) 'Vrsta djelatnosti
    col_DatumPrijema.Caption = LR(530) 'Datum predaje
    col_DatumPocetka.Caption = LR(531) 'Datum početka
    col_DatumPrekida.Caption = LR(532) 'Datum prekida
    col_Garancija.Caption = LR(345) 'Garancija
    col_DatumGarancije.Caption = LR(2854) 'Datum isteka garancije
    col_ObjekatID.Caption = LR(369) '"Broj"
    col_ObjekatNaziv.Caption = LR(2693) '"Objekat"


    xTPOsnovno.Text = LR(281) 'Osnovno
    xTPOstalo.Text = LR(283) 'Ostalo
    xTPProstori.Text = LR(2243) 'Objekti
    xTPEurostat.Text = "Eurostat"
    xTPDokumenti.Text = LR(2995) 'Dokumenti
    xTPAlerti.Text = "Alert"
    xTPOstaleUsluge.Text = LR(525) 'Ostale usluge
    xTPPrihodi.Text = LR(604) 'Prihodi

    'Osnovno

    lblBroj.Text = LR(369) 'Broj
    lblDatum.Text = LR(261) 'Datum
    lblPartner.Text = LR(524) 'Zakupac
    lblStatus.Text = LR(462) 'Status
    lblVrstaFakturisanja.Text = LR(529) 'Vrsta fakturisanja
    lblVrstaFakturisanja2.Text = LR(529) 'Vrsta fakturisanja
    lblVrstaDjelatnosti.Text = LR(2284) 'Vrsta djelatnosti
    lblDatumPredaje.Text = LR(530) 'Datum predaje
    lblDatumPocetka.Text = LR(531) 'Datum početka
    lblDatumZavrsetka.Text = LR(528) 'Datum završetka
    lblDatumPrekida.Text = LR(532) 'Datum prekida
    lblNaslov.Text = LR(345) 'Garancija
    lblDatumGarancije.Text = LR(2854) 'Datum isteka garancije

    'Objekti

    col_ID.Caption = "" 'ID
    col_Broj.Caption = LR(526) 'Oznaka
    col_Naziv.Caption = LR(336) 'Naziv
    col_Povrsina.Caption = LR(250) 'Površina
    col_FakturnaPovrsina.Caption = LR(533) 'Fakturna površina
    col_VrstaIzvedbe.Caption = LR(2261) 'Vrsta izvedbe
    ' The unit " m2" is appended to the LR text, so both price columns read as a price per square
    ' metre.
    col_Cijena.Caption = LR(922) & " m2" 'Cijena po jedinici mjere
    col_CijenaRez.Caption = LR(527) & " m2" 'Fakturna cijena
    col_PrihodPosto.Caption = "%" '% prihoda

    btnNoviPos.Text = LR(157, 0) 'Novi
    btnIzmjeniPos.Text = LR(158, 0) 'Izmjeni
    lblPoslovni.Text = LR(2243) 'Poslovni prostori
    lblVrstaIzvedbe.Text = LR(2261) 'Vrsta izvedbe
    lblFakturnaPovrsina.Text = LR(533) 'Fakturna površina
    lblCijena.Text = LR(922) & " m2" 'Cijena po jedinici mjere
    lblCijenaRez.Text = LR(527) & " m2" '"Rezervisana cijena"
    ' The label uses "% RT" while the matching grid column caption is only "%".
    lblPrihodPosto.Text = "% RT" '% prihoda

    'Ostale usluge


    cou_ID.Caption = "" 'ID
    cou_ART_SIFRA.Caption = LR(181) 'Šifra
    cou_ART_NAZIV.Caption = LR(347) 'Uređaj
    ' The caption joins two LR texts with "/" because the column holds either a price or an
    ' amount.
    cou_Iznos.Caption = LR(922) & "/" & LR(709) 'Cijena/iznos
    col_VrstaFakturisanja2.Caption = LR(529) 'Vrsta fakturisanja

    btnNoviOstale.Text = LR(157, 0) 'Novi
    btnIzmjeniOstale.Text = LR(158, 0) 'Izmjeni
    lblSifra.Text = LR(181) 'Šifra
    lblIznos.Text = LR(922) & "/" & LR(709) 'Cijena/iznos

    'Prihodi

    colP_ID.Caption = "ID"
    colP_Broj.Caption = LR(2849) 'Broj računa
    colP_Godina.Caption = LR(853) 'Godina
    colP_Mjesec.Caption = LR(813) 'Mjesec
    ' The caption is suffixed with GetFirma.DomVal so the income column shows its currency.
    colP_Prihod.Caption = LR(604) & " " & GetFirma.DomVal 'Prihod
    colP_Posto.Caption = LR(2851) & " % RT" 'Procenat od prihoda

    colA_ID.Caption = "ID"
    colA_Broj.Caption = LR(2849) 'Broj računa
    colA_Godina.Caption = LR(853) 'Godina
    colA_Posto.Caption = LR(2861) 'Procenat od uređaja
    colA_Uredjaj.Caption = LR(347) 'Uređaj
    colA_PostoIznos.Caption = " %/" & GetFirma.DomVal

    'Dokumenti
    lblPunomocenik1.Text = LR(3200) 'Punomocenik1
    lblPunomocenik2.Text = LR(3201) 'Punomocenik2
    lblDokaz1.Text = LR(3202) 'Dokaz1
    lblDokaz2.Text = LR(3203) 'Dokaz2

    'Eurostata
    lblOznaka.Text = LR(526) 'Oznaka

    colUGE_ID.Caption = "ID"
    colUGE_DATUM.Caption = LR(261) 'Datum
    colUGE_IZNOS.Caption = LR(709) 'Iznos
    cmdNoviEurostat.Text = LR(157, 0) 'Novi
    cmdIzmjeniEurostat.Text = LR(158, 0) 'Izmjeni
    lblEurostatDatum.Text = LR(261) 'Datum
    lblEurostatIznos.Text = LR(709) 'Iznos

    'Dokumenta
    cmdNoviDok.Text = LR(157, 0) 'Novi
    colNaziv.Caption = LR(410) 'Naziv
    colEkstenzija.Caption = "Extension"
    colDatum.Caption = LR(261) 'Datum
    colVelicina.Caption = LR(1734) 'Velicina 
    colOpis.Caption = LR(2401) & " ID" 'ID dokumentarnog tabele
    colDirektorij.Caption = "Folder"

    'Alerti
    cmdNoviAlert.Text = LR(157, 0) 'Novi
    cmdIzmjeniAlert.Text = LR(158, 0) 'Izmjeni
    colAL_ID.Caption = "ID"
    colAL_DATUM.Caption = LR(261) 'Datum
    colAL_TEKST.Caption = LR(336) 'Naziv
    colAL_AKTIVNO.Caption = LR(1920) 'Aktivno
    lblAlertiDatum.Text = LR(261) 'Datum
    lblAlertTekst.Text = LR(336) 'Naziv
    ceAlertAktivno.Text = LR(1920) 'Aktivno

  End Sub
#End Region

#Region "Buttons"
  Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
    Novi()
  End Sub
  Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
    Izmjeni()
  End Sub
  Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
    Brisi()
  End Sub
  Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
    ' While the window is locked for editing, this button saves through Snimi(False) instead of
    ' printing.
    If isLockedWindow = True Then '' ima li otvorenih
      Snimi(False)
    Else
      Printaj()
    End If
  End Sub
  Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
    ' Cancel path: plays the cancel sound, restores the title and unlocks the basic controls. It
    ' then rebuilds the contract row's summary cells from what the detail grids currently hold.
    If isLockedWindow = True Then '' ima li otvorenih
      Sviraj("OTKAZ")
      Text = MyTitle
      LockBasicWindow(False) '' zaključaj sve grupe osnovnih kontrola i onemogući ih
      Dim i As Integer = 0
      Dim Len1 As Integer
      Dim myOznaka As String = ""

      '''' POSLOVNI PROSTOR
      myOznaka = ""
      ' Joins every col_Broj value with commas. For example, rows "A1" and "B2" give "A1,B2", and
      ' an empty grid gives "". A blank first value leaves myOznaka empty, so the next value gets
      ' no leading comma.
      Len1 = GWPoslovni.RowCount - 1
      For i = 0 To Len1
        If myOznaka = "" Then
          myOznaka = GWPoslovni.GetRowCellValue(i, col_Broj)
        Else
          myOznaka = myOznaka & "," & GWPoslovni.GetRowCellValue(i, col_Broj)
        End If
      Next
      ' Writes to GView's focused row, so focus must still be on the contract being edited when
      ' this runs.
      GView.SetFocusedRowCellValue(col_PoslovniOpis, myOznaka)


      '''' OSTALE USLUGE
      myOznaka = ""
      ' Same join as above, over the service codes in cou_ART_SIFRA.
      Len1 = GWOstale.RowCount - 1
      For i = 0 To Len1
        If myOznaka = "" Then
          myOznaka = GWOstale.GetRowCellValue(i, cou_ART_SIFRA)
        Else
          myOznaka = myOznaka & "," & GWOstale.GetRowCellValue(i, cou_ART_SIFRA)
        End If
      Next
      GView.SetFocusedRowCellValue(col_OstaleUsluge, myOznaka)

      ' The premises controls are unlocked only after both summary cells are written.
      LockPoslovni(False)

    Else
      ' No edit is open, so Esc or the exit button closes the form.
      Sviraj("IZLAZ")
      Close()
    End If
  End Sub
#End Region

#Region "Populate Grid"

  ''' <summary>
  ''' Puni tabelu sa objektima
  ''' </summary>
  Private Sub PopulateGridObjekti()

    ' The object list is loaded with an empty argument. dvObjekti is what ButtonsEnabled counts.
    dsObjekti = classRealObjekti.PopulateGrid("")
    dvManagerObjekti = New DataViewManager(dsObjekti)
    dvObjekti = dvManagerObjekti.CreateDataView(dsObjekti.Tables(0))
    GCObjekti.DataSource = dvObjekti


  End Sub

  ''' <summary>
  ''' Puni prvi grid sa ugovorima
  ''' </summary>
  Private Sub PopulateGrid()

    ' The contract list depends on the object focused in GCObjekti, so this must run after the
    ' objects grid is bound and focused.
    Dim VTView As ColumnView = CType(GCObjekti.FocusedView, ColumnView)
    Dim ObjekatID As String =
        VTView.GetRowCellValue(VTView.FocusedRowHandle, col_ObjekatID)

    dsMain = classRealUgovor.PopulateGrid(ObjekatID)
    dvManager = New DataViewManager(dsMain)
    dvMain = dvManager.CreateDataView(dsMain.Tables(0))
    ' Clearing RowFilter shows every row of the freshly loaded table.
    dvMain.RowFilter = ""
    GControl.DataSource = dvMain

    ' Runs after rebinding so the button states reflect the new row counts.
    ButtonsEnabled()

  End Sub

  ''' <summary>
  '''  Napuni grid za poslovne prostore
  ''' </summary>
  Private Sub PopulateGridPoslovni()

    Dim dt As New DataTable
    ' CInt turns a Nothing cell value into 0, so the service is then asked for contract 0.
    Dim MyUgID As Integer = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_UgovorID))
    Dim sMessage As String = ""
    Dim OK As Boolean = False

    ' A new service client is created per call. Its credentials come from the auto-login globals,
    ' and its endpoint from Get_BL_Service_URI("CloudReal").
    Dim [Imports] As New CloudRealEstate.CloudRealClient
    [Imports].ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    [Imports].ClientCredentials.UserName.Password = gAutoLoginPassword
    [Imports].Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

    Try
      ' Only the first table of the returned DataSet is used. Close runs only after a successful
      ' call, and OK tells the Finally block whether the channel still needs Abort.
      dt = [Imports].Ugovori_PopulateGrid_Prostori(gFirmaGUID, MyUgID, gLanguage, sMessage).Tables(0)
      [Imports].Close()
      OK = True
      ' A non-empty message from the service is reported even when the call itself succeeded.
      If sMessage <> "" Then GlobalServiceMessage("classRealUgovor_PopulateGrid_Prostori", sMessage)
    Catch ex As Exception
      GlobalServiceMessage("classRealUgovor_PopulateGrid_Prostori", ex.ToString)
    Finally
      ' Abort tears the channel down without the exchange Close performs, which could itself throw
      ' on a faulted channel.
      If Not OK Then
        [Imports].Abort()
      End If
    End Try

    ' If the call threw, dt is still the empty table created at the top, so the grid is bound to
    ' an empty table.
    GCPoslovni.DataSource = dt
    dt.Dispose()


  End Sub

  ''' <summary>
  '''   Napunit EuroStat Grid
  ''' </summary>
  Private Sub PopulateGridEuroStat()

    Dim MyUgID As Integer = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_UgovorID))
    Dim sMessage As String = ""
    Dim OK As Boolean = False

    Dim dt As New DataTable

    Dim [Imports] As New CloudRealEstate.CloudRealClient

    [Imports].ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    [Imports].ClientCredentials.UserName.Password = gAutoLoginPassword
    [Imports].Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

    Try
      ' Same client pattern as the premises loader, with the Eurostat operation.
      dt = [Imports].Ugovori_PopulateGrid_Eurostat(gFirmaGUID, MyUgID, gLanguage, sMessage).Tables(0)
      [Imports].Close()
      OK = True
      If sMessage <> "" Then GlobalServiceMessage("classRealUgovor_PopulateGrid_EuroStat", sMessage)
    Catch ex As Exception
      GlobalServiceMessage("classRealUgovor_PopulateGrid_EuroStat", ex.ToString)
    Finally
      If Not OK Then
        [Imports].Abort()
      End If
    End Try

    GCEurostat.DataSource = dt
    dt.Dispose()

  End Sub

  ''' <summary>
  '''   Napunit Grid sa dokumentima
  ''' </summary>
  Private Sub PopulateGridDokumenti()

    Dim mydt As New DataTable
    Dim MyUgID As Integer = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_UgovorID))
    Dim sMessage As String = ""
    Dim OK As Boolean = False

    Dim [Imports] As New CloudRealEstate.CloudRealClient

    [Imports].ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    [Imports].ClientCredentials.UserName.Password = gAutoLoginPassword
    [Imports].Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

    Try

      ' This operation takes no message argument, so sMessage stays as initialized.
      mydt = [Imports].PopulateGridDokumenti(gFirmaGUID, MyUgID).Tables(0)
      [Imports].Close()
      OK = True
      If sMessage <> "" Then GlobalServiceMessage("RealUgovoriForm_PopulateGridUgovori", sMessage)

    Catch ex As Exception
      GlobalServiceMessage("RealUgovoriForm_PopulateGridUgovori", ex.ToString)
    Finally
      If Not OK Then
        [Imports].Abort()
      End If

    End Try

    ' Promjena veličine sa KB u MB

    If mydt IsNot Nothing Then
      For i As Integer = 0 To mydt.Rows.Count - 1
        ' Extension text is appended directly to the name with no separator added by this code.
        mydt.Rows(i).Item("Naziv") = mydt.Rows(i).Item("Naziv") & mydt.Rows(i).Item("Ekstenzija")
        ' NullToNula handles a missing size before the division by 1024. For example, 3000 gives
        ' 2.9296875, which FormatNumber rounds to 2.93 before it is assigned back to the row.
        Dim Val As Double = Convert.ToDouble(NullToNula(mydt.Rows(i).Item("Velicina"))) / 1024
        If (Double.IsInfinity(Val) Or Double.IsNaN(Val)) Then Val = 0
        Val = FormatNumber(Val, 2)
        mydt.Rows(i).Item("Velicina") = Val
      Next
      ' AcceptChanges marks the rewritten names and sizes as unchanged, so they do not show up as
      ' pending edits.
      mydt.AcceptChanges()

      ' A primary key is set only when the table has an ID column, so a table without one binds
      ' without a key.
      If mydt.Columns.Contains("ID") Then mydt.PrimaryKey = New DataColumn() {mydt.Columns("ID")}

    End If


    GCDokumenti.DataSource = mydt
    mydt.Dispose()

  End Sub

  ''' <summary>
  ''' Napunit grid Alerta
  ''' </summary>
  Private Sub PopulateGridAlerti()

    ' Same contract-ID lookup as the other detail loaders: a Nothing cell becomes 0.
    Dim MyUgID As Integer = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_UgovorID))

    Dim sMessage As String = ""
    Dim OK As Boolean = False

    Dim dt As New DataTable

    Dim [Imports] As New CloudRealEstate.CloudRealClient
    [Imports].ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    [Imports].ClientCredentials.UserName.Password = gAutoLoginPassword
    [Imports].Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

    Try
      dt = [Imports].PopulateGrid_Alerti(gFirmaGUID, MyUgID).Tables(0)
      [Imports].Close()
      OK = True
      If sMessage <> "" Then GlobalServiceMessage("classRealUgovor_PopulateGridAlerti", sMessage)
    Catch ex As Exception
      GlobalServiceMessage("classRealUgovor_PopulateGridAlerti", ex.ToString)
    Finally
      If Not OK Then
        [Imports].Abort()
      End If
    End Try


    ' On failure the grid is bound to the empty table created above.
    GCAlerti.DataSource = dt
    dt.Dispose()

  End Sub

#End Region

#Region "CBO"

  Private Sub PopulateCBO()
    '''''''''''''''''''''''''
    ' RepositoryItemLookUpEdit STATUS
    '''''''''''''''''''''''''
    Dim dtStatus As New DataTable
    ' VM is typed Int16 while rows pass CStr values, so the DataTable converts "0" through "4" to
    ' Int16 on insert.
    dtStatus.Columns.Add("VM", Type.GetType("System.Int16"))
    dtStatus.Columns.Add("DM", Type.GetType("System.String"))
    dtStatus.Rows.Add(CStr(0), LR(536))
    dtStatus.Rows.Add(CStr(1), LR(537))
    dtStatus.Rows.Add(CStr(2), LR(538))
    dtStatus.Rows.Add(CStr(3), LR(539))
    dtStatus.Rows.Add(CStr(4), LR(540))

    ' The editor stores the VM code (0 to 4) and shows the matching DM text.
    cboStatus.Properties.DataSource = dtStatus
    cboStatus.Properties.ValueMember = "VM"
    cboStatus.Properties.DisplayMember = "DM"
    ' A single visible DM column 80 wide with an empty caption. No Columns.Clear precedes it, so
    ' each call adds another column.
    Dim col As New LookUpColumnInfo("DM", "", 80)
    cboStatus.Properties.Columns.Add(col)
    dtStatus.Dispose()

    '''''''''''''''''''''''''
    ' RepositoryItemLookUpEdit VRSTA_FAKTURISANJA
    '''''''''''''''''''''''''
    Dim dtVF As New DataTable
    dtVF.Columns.Add("VM", Type.GetType("System.Int16"))
    dtVF.Columns.Add("DM", Type.GetType("System.String"))
    ' Billing kind has two codes, 0 and 1.
    dtVF.Rows.Add(CStr(0), LR(534))
    dtVF.Rows.Add(CStr(1), LR(535))

    cboVrstaFakturisanja.Properties.DataSource = dtVF
    cboVrstaFakturisanja.Properties.ValueMember = "VM"
    cboVrstaFakturisanja.Properties.DisplayMember = "DM"
    Dim col3 As New LookUpColumnInfo("DM", "", 80)
    cboVrstaFakturisanja.Properties.Columns.Add(col3)
    dtVF.Dispose()

    '''''''''''''''''''''''''
    ' RepositoryItemLookUpEdit VRSTA_DJELATNOSTI
    '''''''''''''''''''''''''

    cboVrstaDjelatnosti.Properties.DataSource = classVrsteDjelatnosti.PopulateGrid("").Tables(0)
    cboVrstaDjelatnosti.Properties.ValueMember = "VD_ID"
    cboVrstaDjelatnosti.Properties.DisplayMember = "VD_NAZIV"
    Dim col4 As New LookUpColumnInfo("VD_NAZIV", "", 80)
    cboVrstaDjelatnosti.Properties.Columns.Add(col4)

    '''''''''''''''''''''''''
    '''' RepositoryItemLookUpEdit VRSTA_IZVEDBE (pogon, projektni ured, optika, štand)
    '''''''''''''''''''''''''

    cboVrstaIzvedbe.Properties.DataSource = classVrstaIzvedbe.PopulateGrid("").Tables(0)
    cboVrstaIzvedbe.Properties.ValueMember = "VI_ID"
    cboVrstaIzvedbe.Properties.DisplayMember = "VI_NAZIV"
    Dim col5 As New LookUpColumnInfo("VI_NAZIV", "", 80)
    cboVrstaIzvedbe.Properties.Columns.Add(col5)

    ' A second billing-kind list for the other-services tab, with three codes from 0 to 2.
    Dim dtVF2 As New DataTable
    dtVF2.Columns.Add("VM", Type.GetType("System.Int16"))
    dtVF2.Columns.Add("DM", Type.GetType("System.String"))

    dtVF2.Rows.Add(CStr(0), LR(2864))
    dtVF2.Rows.Add(CStr(1), LR(2865))
    dtVF2.Rows.Add(CStr(2), LR(2866))

    cboVrstaFakturisanja2.Properties.DataSource = dtVF2
    cboVrstaFakturisanja2.Properties.ValueMember = "VM"
    cboVrstaFakturisanja2.Properties.DisplayMember = "DM"
    Dim colvf2 As New LookUpColumnInfo("DM", "", 80)
    cboVrstaFakturisanja2.Properties.Columns.Add(colvf2)

    dtVF2.Dispose()

  End Sub

  Private Sub PopulateCBOPoslovni()

    ' Premises choices depend on the focused object, just like the contract list, so this must be
    ' re-run whenever that focus changes.
    Dim VTView As ColumnView = CType(GCObjekti.FocusedView, ColumnView)
    Dim ObjekatID As String =
    VTView.GetRowCellValue(VTView.FocusedRowHandle, col_ObjekatID)

    '''''''''''''''''''''''''
    ' RepositoryItemLookUpEdit POSLOVNI
    '''''''''''''''''''''''''
    cboPoslovni.Properties.Columns.Clear()
    cboPoslovni.Properties.DataSource = classPoslovniProstori.PopulateGrid(ObjekatID).Tables(0)
    cboPoslovni.Properties.ValueMember = "PP_ID"
    cboPoslovni.Properties.DisplayMember = "PP_NAZIV"
    Dim col As New LookUpColumnInfo("PP_NAZIV", "", 80)
    cboPoslovni.Properties.Columns.Add(col)


  End Sub
#End Region

#Region "Ostali eventovi"

  Private Sub GWObjekti_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GWObjekti.FocusedRowChanged
    ' While the form is loading, focus changes would trigger contract loads before setup is
    ' complete, so they are ignored.
    If isLoading Then Exit Sub
    ' Reloads the contract list for the newly focused object; PopulateGrid also refreshes the
    ' button states.
    PopulateGrid()
  End Sub


  Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
    ' Enter edits and Delete removes the focused contract through the same routines as the
    ' buttons. These keys do not check the button enabled states.
    Select Case e.KeyCode
      Case Keys.Enter
        Izmjeni()
      Case Keys.Delete
        Brisi()
    End Select


  End Sub
#End Region

End Class
