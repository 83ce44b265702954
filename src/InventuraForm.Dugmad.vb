' Handles the buttons and menu items of the inventory form: saving and cancelling the header and
' its items, printing the accompanying documents, running service routines and importing mobile
' reader data. Saving has two stages. SnimiZaglavlje or SnimiStavku checks user rights and input
' and fills the shared clZag or clSta object. Online, that object goes to a background thread;
' offline, it is written into the cached tables of classRMOffLine.cachoRM and then XML_Sync("RM")
' runs. The grid row is then added or updated, inside SnimiZaglavlje for the header and in
' btnSnimiSta_Click for items, under the provisional id zagId or staId. SnimiZagEnd and
' SnimiStaEnd find a row by that old id and either delete it with an error or replace the id, and
' all these handlers share form state such as isNew, _Konto, dtSta and the focused row indexes.
Imports LineWin
Imports LineWin.ModPomocneFunkcije
Imports System.Data.SqlClient
Imports LineWin.ModConstants
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Stavke, maska"
    ''' <summary>
    ''' Runs only after SnimiStavku has accepted the item. The new-item branch appends the row and
    ''' carries on with another new item, while the edit branch updates the current row and steps to
    ''' the next one, leaving edit mode when there is no next row.
    ''' </summary>
    Private Sub btnSnimiSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimiSta.Click
        If SnimiStavku() Then
            Sviraj("STAVKA")
            ' The six inventory figures and four prices are re-set from the boxes rounded with
            ' FMDec, to gK, 2 or gZ places, before the row is written to the grid table. The field
            ' mapping must stay the same as in SnimiStavku.
            clSta.P30_RMS_SERBR = FMDec(txtKnjigStanje.Text, gK)
            clSta.P31_RMS_GARANCIJA = FMDec(ceInvStanje.EditValue, gK)
            clSta.P32_RMS_ROK = FMDec(txtInvSaldo.Text, 2)
            clSta.P33_RMS_DODATNIOPIS = FMDec(txtVisakV.Text, 2)
            clSta.P36_RMS_POS_DOKTOR = FMDec(txtManjakV.Text, 2)
            clSta.P35_RMS_POS_UDIOZAVODA = FMDec(txtKnjigSaldo.Text, 2)

            clSta.P07_RMS_FC = FMDec(txtKnjigCijena.Text, gZ)
            clSta.P10_RMS_MARZA = FMDec(txtMarza.Text, gZ)
            clSta.P11_RMS_VPC = FMDec(txtVPC.Text, gZ)
            clSta.P19_RMS_POREZ = FMDec(txtPorez.Text, gZ)
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    ' On the first item of a session the grid has no source, so dtSta takes its
                    ' schema from the cached tblRMSta table; Clone copies columns and constraints
                    ' but no rows.
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                ' The row is found by staId, the provisional id that SnimiStaEnd later searches
                ' for and replaces.
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staId)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                clSta.Dispose()
                ' The item object is disposed before NovaStavka(False) runs, the same routine the
                ' New item button calls with True.
                NovaStavka(False)
            Else
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                ' A DevExpress view does not move past its last row, so an unchanged handle after
                ' MoveNext means the last row was edited. With rows 0 to 5 focused on 5, focus
                ' stays at 5 and the mask closes; focused on 3, it moves to 4 and that row opens
                ' for editing.
                Dim position As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()
                If position = GVSta.FocusedRowHandle Then
                    clSta.Dispose()
                    SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    clSta.Dispose()
                    IzmjeniStavku(False)
                End If
            End If
            ButtonsEnabled()
        End If
    End Sub

    ''' <summary>
    ''' Cancelling an item discards the mask input and the item object without touching the grid or
    ''' the cached tables.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        clSta.Dispose()
        SwitchControls(False)
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

#End Region

#Region "btnZaglavlje"

    Private Sub btnNovoZaglavlje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovoZaglavlje.Click
        NovoZagljavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

#End Region

#Region "btnStavka"

    Private Sub btnNovaStavka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub

    Private Sub btnIzmjeniStavku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

#End Region

#Region "Buttoni Svih Izlaza"

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Printaj(False)
    End Sub

    ''' <summary>
    ''' Each print menu item passes a different RM_Dokumenti_INV value, and the shared
    ''' PrintajPopratneDokumente routine picks the document from that value.
    ''' </summary>
    Private Sub btnPrintInvListe_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintInvListe.ItemClick
        PrintajPopratneDokumente(RM_Dokumenti_INV.InventurListaSaKolicinama)
    End Sub

    Private Sub btnPrintRazlike_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintRazlike.ItemClick
        PrintajPopratneDokumente(RM_Dokumenti_INV.ViskoviIManjkovi)
    End Sub

    Private Sub btnPrintViskovi_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintViskovi.ItemClick
        PrintajPopratneDokumente(RM_Dokumenti_INV.ViskoviIManjkoviMinimizirano)
    End Sub

    Private Sub btnPrintManjkovi_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintManjkovi.ItemClick
        PrintajPopratneDokumente(RM_Dokumenti_INV.ViskoviIManjkoviPopunjeno)
    End Sub

    Private Sub btnPrintRazlikeBarKod_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintRazlikeBarKod.ItemClick
        PrintajPopratneDokumente(RM_Dokumenti_INV.ViskoviIManjkoviBarKod)
    End Sub

    Private Sub btnPrintNivPoInventuri_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintNivPoInventuri.ItemClick
        PrintajPopratneDokumente(RM_Dokumenti_INV.NivelacijaPoInventuri)
    End Sub

    Private Sub btnPrintLabele_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintLabele.ItemClick
        PrintajPopratneDokumente(RM_Dokumenti_INV.Deklaracije)
    End Sub

    Private Sub btnPrintInvListePopunjeno_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintInvListePopunjeno.ItemClick
        PrintajPopratneDokumente(RM_Dokumenti_INV.InventurListaSaKolicinamaPopunjeno)
    End Sub


#End Region

#Region "Servisi"
    Private Sub btnServisi_Click(sender As System.Object, e As System.EventArgs) Handles btnServisi.Click
    End Sub

    ''' <summary>
    ''' The grid layout is saved on request, and btnDefaultIzgled deletes the saved settings.
    ''' </summary>
    Private Sub btnSnimiIzgled_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick

        SaveUserSettings()

    End Sub

    Private Sub btnDefaultIzgled_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick

        DeleteUserSettings()

    End Sub

    Private Sub btnServisDonosArtikal_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisDonosArtikala.ItemClick
        Servis_DonosArtikalaSaKnjigStanjem()
    End Sub

    Private Sub btnServisIzPomDok_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisIzPomDok.ItemClick
        Servis_IzPomDok()
    End Sub

    Private Sub btnServisExportDeklaracije_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisExportDeklaracije.ItemClick
        Servis_ExportDeklaracija(False)
    End Sub

    Private Sub btnServisSpajanjeKolicina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisSpajanjeKolicina.ItemClick
        Servis_SpajanjeSifriAzuriranjeStanja()
    End Sub

    ''' <summary>
    ''' This item and btnServisExportDeklaracije call the same export, differing only in the Boolean
    ''' passed (True here, False there).
    ''' </summary>
    Private Sub btnServisExportDeklaracijeKol_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisExportDeklaracijeKol.ItemClick
        Servis_ExportDeklaracija(True)
    End Sub

    Private Sub btnMobilniCitaci_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMobilniCitaci.ItemClick
        ' Returns before opening the dialog when the focused header handle is Integer.MinValue or
        ' -2147483646, because the callback reads the header id and date from the focused row.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        ' The dialog is given MobilniCitaciCallBack to call with reader data and is disposed by
        ' Using when ShowDialog returns.
        Using f As New RMCitaciForm("", "Inventura")
            f.SetCitaciCallBack = AddressOf MobilniCitaciCallBack
            f.myNoviDok = False
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Sends the reader rows with the focused header's id and date, the warehouse and its type to
    ''' classServisiRM.MobilniCitaci_Inventura. A non-empty reply is parsed and shown in a notepad
    ''' window, and the item grid is then reloaded from the same header either way.
    ''' </summary>
    Private Sub MobilniCitaciCallBack(ByVal Model As Short, ByVal DTStavke As DataTable, ByVal noviDok As Boolean)
        Dim odgovorServisa As String = ""

        SetHourGlass(True)
        odgovorServisa = classServisiRM.MobilniCitaci_Inventura(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), _Konto, _vrstaSkladista, DTStavke, noviDok)

        If Not String.IsNullOrEmpty(odgovorServisa) Then
            MyNotePad(ParsirajCloudOdgovor(odgovorServisa))
        End If

        PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), _vrstaSkladista)
        SetHourGlass(False)
    End Sub
#End Region

#Region "Sitni eventovi"
    Private Sub btnKnjizi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

#End Region

#Region "Buttoni na Zaglavlju"

    ''' <summary>
    ''' The header is saved first. For a new header, OsvjeziToDo starts through BeginInvoke without
    ''' waiting, the item table is emptied because the new header has none, and focus moves to the
    ''' New item button.
    ''' </summary>
    Private Sub btnSnimiZag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            If isNew Then
                Dim delOsvjeziToDo As New ToDoDelegat(AddressOf OsvjeziToDo)
                delOsvjeziToDo.BeginInvoke(Nothing, Nothing)
                ButtonsEnabled()
                If Not dtSta Is Nothing Then dtSta.Rows.Clear()
            End If
            LockBasicWindow(0)
            If isNew Then
                SCC.Focus()
                btnNovaStavka.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancelling a header only disposes clZag and unlocks the window; the grid is not changed.
    ''' </summary>
    Private Sub btnOzkaziZag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkaziZag.Click
        clZag.Dispose()
        LockBasicWindow(0)
    End Sub

    Private Function SnimiZaglavlje() As Boolean
        Dim runMeNext As Boolean = True
        ' A user below the Dodavanje right cannot save, with separate messages for a new and an
        ' edited header.
        If trenutnoPravo < PravaKorisnika.Dodavanje Then 'provjera prava
            If isNew Then
                WarningMessage(LR(2179, -1))
            Else
                WarningMessage(LR(2169, -1))
            End If
            Return False
        End If
        Dim porukaGreske As String = ""
        Dim kontrolaZaFokus As Windows.Forms.Control = Nothing
        ' Messages collect into one warning and focus goes to the first failing control. With both
        ' number and date empty, the LR(176) heading appears once, then lines for lblBroj and
        ' lblDatum, and focus goes to txtBroj.
        If txtBroj.Text = "" Then
            porukaGreske = LR(176, -1) & vbNewLine
            porukaGreske = porukaGreske + " - " + lblBroj.Text + vbNewLine
            kontrolaZaFokus = txtBroj
        End If
        If deDatum.Text = "" Then
            If porukaGreske = "" Then
                porukaGreske = LR(176, -1) & vbNewLine
                kontrolaZaFokus = deDatum
            End If
            porukaGreske = porukaGreske + " - " + lblDatum.Text + vbNewLine
        End If
        ' A unit code typed with an empty name label counts as invalid input, while an empty code
        ' is allowed and filled in below.
        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            porukaGreske = LR(177, -1) & vbNewLine ' neispravan podatak
            porukaGreske = porukaGreske + " - " + lblObrJed.Text + vbNewLine
            If kontrolaZaFokus Is Nothing Then kontrolaZaFokus = txtObrJed
        End If
        ' A warehouse id below 1 blocks saving, and its message replaces any text collected above.
        If _Konto < 1 Then
            porukaGreske = LR(3174, -1)
        End If

        If Not porukaGreske = "" Then
            WarningMessage(porukaGreske & vbNewLine & LR(352, -1))
            If kontrolaZaFokus IsNot Nothing Then kontrolaZaFokus.Focus()
            Return False
        End If
        ' A number may not repeat for the same warehouse, document type and year of the date;
        ' zagId is passed along with them.
        If clZag.DaLiFakturaSaOvimBrojemVecPostoji(_Konto, zagId, txtBroj.Text, Year(deDatum.EditValue), _vrstaDokumenta) Then
            WarningMessage(LR(1577, -1))
            txtBroj.Focus()
            Return False
        End If

        ' An empty unit takes the warehouse's default from classSklad, then, if still empty, the
        ' value from classObrJed.GetObrJedPrvuNasilno.
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            Dim Sklad = New classSklad(_Konto)
            txtObrJed.Text = Sklad.SKH_ObrJedID
            Sklad.Dispose()
        End If

        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        Cursor.Current = Cursors.WaitCursor
        porukaGreske = ""

        With clZag
            .P01_RMZ_ID = zagId
            .P02_RMZ_SKLADISTE = _Konto
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = deDatum.EditValue
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P09_RMZ_VD = _vrstaDokumenta
            .P10_RMZ_PodVD = String.Empty
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P17_RMZ_DPO = deDatum.EditValue
            .P24_RMZ_DOKPRATECI = String.Empty
            ' Every saved header is marked as not posted and gets the firm's domestic currency and
            ' the current user.
            .P37_RMZ_KNJIZENO = False

            .P40_RMZ_VALUTA = ModMain.GetFirma().DomVal

            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P46_RMZ_TKM = txtTKM.Text
            .P47_RMZ_VOZAC = ""
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = Nothing

            ' The warehouse name is the display text of the node focused in the TLV tree.
            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = lbnObrJed.Text
        End With


        ' Online, the save runs on a background thread with oldID set to zagId. Offline, the
        ' cached tblRMZag gets a new row or the row found by primary key zagId is updated, and
        ' then XML_Sync("RM") runs.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim snimanjeZag As New classRMSnimiZagAsync(Me, isNew, clZag, Name.ToLower, "", "")
            snimanjeZag.iTip = 0
            snimanjeZag.pomocniDT = Nothing
            snimanjeZag.oldID = zagId
            SnimiZagThread = New Threading.Thread(AddressOf snimanjeZag.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()
        Else
            If isNew Then
                classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Add(clZag.DodajDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").NewRow))
            Else
                clZag.IzmjeniDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Find(zagId))
            End If
            XML_Sync("RM")
        End If
        Cursor.Current = Cursors.Default
        ' sve vraca kao da je uspjesno proslo, jer se insert radi u drugom threadu
        If runMeNext Then
            If isNew Then
                isLoading = True
                dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
                isLoading = False
                GCZag.RefreshDataSource()
                ' The new header row is focused by its provisional zagId, which SnimiZagEnd later
                ' replaces.
                myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagId)
                GVZag.FocusedRowHandle = myFazRowIndex
            Else
                clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
            End If
        End If
        clZag.Dispose()

        Return runMeNext
    End Function

    ''' <summary>
    ''' Finds the header row by OldID. A non-empty sMessage deletes the row and shows an error; a
    ''' numeric message such as "1577" is shown as LR(1577, -1), other text with a "CallBack: "
    ''' prefix. An empty message writes newID into the row and enables New item.
    ''' </summary>
    Friend Sub SnimiZagEnd(OldID As Integer, newID As Integer, sMessage As String)
        Dim bodovanje As Integer = GVZag.LocateByValue(0, colRMZ_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If bodovanje <> Integer.MinValue AndAlso bodovanje >= 0 Then
                GVZag.DeleteRow(bodovanje)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If bodovanje <> Integer.MinValue AndAlso bodovanje >= 0 Then
                GVZag.SetRowCellValue(bodovanje, colRMZ_ID, newID)
                btnNovaStavka.Enabled = True
            End If
        End If

    End Sub

    Private Function SnimiStavku() As Boolean
        ' Both branches show the same message, so new and edited items are refused alike without
        ' the Dodavanje right.
        If trenutnoPravo < PravaKorisnika.Dodavanje Then 'provjera prava
            If isNew Then
                WarningMessage(LR(2180, -1))
            Else
                WarningMessage(LR(2180, -1))
            End If
            Return False
        End If

        Dim runMeNext As Boolean = True
        Dim porukaGreske As String = ""
        Dim kontrolaZaFokus As Windows.Forms.Control = Nothing
        If txtSifra.Text = "" Then
            porukaGreske = LR(176, -1) & vbNewLine
            porukaGreske += " - " + lblSifra.Text + vbNewLine
            kontrolaZaFokus = txtSifra
        End If
        ' A code is invalid when GetArtikalNameShort finds no short name for it in warehouse
        ' _Konto; the name label is then cleared.
        If String.IsNullOrWhiteSpace(classCjenovnik.GetArtikalNameShort(txtSifra.Text, _Konto, True)) Then
            lbnSifra.Text = String.Empty
            porukaGreske += LR(177, -1) & vbNewLine & " - " & lblSifra.Text & vbNewLine
            kontrolaZaFokus = txtSifra
        End If

        If Not porukaGreske = "" Then
            WarningMessage(porukaGreske & vbNewLine & LR(352, -1))
            kontrolaZaFokus.Focus()
            Return False
        End If


        Dim dNV As Decimal = 0D
        Dim dMarzaV As Decimal = 0D
        Dim dVPV As Decimal = 0D
        Dim dPV As Decimal = 0D
        Dim dMV As Decimal = 0D

        With clSta
            .P01_RMS_ID = staId
            .P02_RMZ_ID = zagId
            .P03_RMS_SIFRA = txtSifra.Text
            ' A single quantity field holds the difference: the surplus when it is above zero,
            ' otherwise the shortage box.
            If CDec(txtVisakKol.Text) > 0 Then
                .P04_RMS_ULAZ = CDec(txtVisakKol.Text)
            Else
                .P04_RMS_ULAZ = CDec(txtManjakKol.Text)
            End If

            .P05_RMS_IZLAZ = 0
            .P06_RMS_UNESENIBARKOD = String.Empty
            .P07_RMS_FC = CDec(txtKnjigCijena.Text)
            .P08_RMS_ZAVISNI_NIV = CDec(txtNivelacija.Text)
            .P09_RMS_NC = CDec(txtNC.Text)
            .P10_RMS_MARZA = CDec(txtMarza.Text)
            .P11_RMS_VPC = CDec(txtVPC.Text)
            .P12_RMS_MPC = CDec(ceMPC.EditValue)
            .P13_RMS_POPUSTPOS = 0
            .P14_RMS_POPUSTV = 0
            .P15_RMS_POPUSTRACUNICA = String.Empty
            .P16_RMS_POPUSTOPIS = String.Empty
            .P17_RMS_TARIFA = txtTarifa.Text
            .P18_RMS_POREZPOS = CDec(txtPorezPos.Text)
            .P19_RMS_POREZ = CDec((txtPorez.Tag))

            ' The value difference is taken at retail value for a retail warehouse with SkladVPC
            ' 0, at wholesale value when SkladVPC is 1, and otherwise at purchase value. The other
            ' values are derived from it.
            If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste And SkladVPC = 0 Then
                dMV = CDec(txtRazlikaV.Text)
                ' Tax is inside the retail value. With dMV 117 and rate 17, dPV is 117*17/117 = 17
                ' and dVPV is 100; with quantities 2 and 0 at NC 40, dNV is 80 and the margin is
                ' 20.
                dPV = FMDec(((dMV * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100D)), 2)
                dVPV = FMDec((dMV - dPV), 2)
                dNV = FMDec(((CDec(txtVisakKol.Text) + CDec(txtManjakKol.Text)) * CDec(txtNC.Text)), 2)
                dMarzaV = FMDec((dVPV - dNV), 2)
            ElseIf SkladVPC = 1 Then
                dVPV = CDec(txtRazlikaV.Text)
                ' Tax is added on top of the wholesale value. With dVPV 100 at 17 percent, dPV is
                ' 17 and dMV is 117.
                dPV = FMDec(((dVPV * CDec(txtPorezPos.Text)) / 100D), 2)
                dMV = dVPV + dPV
                dNV = FMDec(((CDec(txtVisakKol.Text) + CDec(txtManjakKol.Text)) * CDec(txtNC.Text)), 2)
                dMarzaV = FMDec((dVPV - dNV), 2)
            Else
                dNV = CDec(txtRazlikaV.Text)
                ' Starting from purchase value, dNV 100 with margin 20 percent gives 20, so dVPV
                ' is 120. Tax at 17 percent gives 20.40, so dMV is 140.40.
                dMarzaV = FMDec(((dNV * CDec(txtMarzaPos.Text)) / 100D), 2)
                dVPV = FMDec((dNV + dMarzaV), 2)
                dPV = FMDec(((dVPV * CDec(txtPorezPos.Text)) / 100D), 2)
                dMV = FMDec((dVPV + dPV), 2)
            End If


            ' The values always go into the input (ULAZ) columns, and the output columns are
            ' zeroed, whether the difference is a surplus or a shortage.
            .P20_RMS_ULAZNV = dNV 'ulaz
            .P21_RMS_ULAZMARZAV = dMarzaV
            .P22_RMS_ULAZVPV = dVPV
            .P23_RMS_ULAZPOREZV = dPV
            .P24_RMS_ULAZMPV = dMV

            .P25_RMS_IZLAZNV = 0 'Izlaz
            .P26_RMS_IZLAZMARZAV = 0
            .P27_RMS_IZLAZVPV = 0
            .P28_RMS_IZLAZPOREZV = 0
            .P29_RMS_IZLAZMPV = 0

            ' The inventory figures use general item fields: book stock in P30, counted stock in
            ' P31, inventory balance in P32, surplus value in P33, book balance in P35 and
            ' shortage value in P36. btnSnimiSta_Click writes the same fields again.
            .P30_RMS_SERBR = DecToStr(CDec(txtKnjigStanje.Text))
            .P31_RMS_GARANCIJA = DecToStr(CDec(ceInvStanje.EditValue))
            .P32_RMS_ROK = DecToStr(CDec(txtInvSaldo.Text))
            .P33_RMS_DODATNIOPIS = DecToStr(CDec(txtVisakV.Text))

            .P35_RMS_POS_UDIOZAVODA = CDec(txtKnjigSaldo.Text)
            .P36_RMS_POS_DOKTOR = DecToStr(CDec(txtManjakV.Text))

            .P37_RMS_STATUS = 0
            .P38_RMS_OTACID = 0
            .P39_RMS_USERID = New Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now
            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F10_RMS_MARZAPOS = CDec(txtMarzaPos.Text)
        End With


        ' Works like the header save: a background thread with oldID set to staId online, or the
        ' cached tblRMSta plus XML_Sync("RM") offline.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim snimanjeSta As New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, Name)
            snimanjeSta.iTip = 0
            snimanjeSta.pomocniDS = Nothing
            snimanjeSta.oldID = staId
            SnimiStaThread = New Threading.Thread(AddressOf snimanjeSta.SnimiSta)
            SnimiStaThread.Name = "SnimiRMSta"
            SnimiStaThread.IsBackground = True
            SnimiStaThread.Start()
        Else
            If isNew Then
                classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(clSta.DodajDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
            Else
                clSta.IzmjeniDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(staId))
            End If
            XML_Sync("RM")
        End If
        ' The result reflects only rights and validation; an online outcome arrives separately,
        ' and SnimiStaEnd removes the row on an error message.
        Return runMeNext
    End Function

    Friend Sub SnimiStaEnd(OldID As Integer, newID As Integer, sMessage As String)
        Dim bodovanje As Integer = GVSta.LocateByValue(0, colRMS_ID, OldID)
        Dim bodovanjeDS As Integer
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If bodovanje <> Integer.MinValue AndAlso bodovanje >= 0 Then
                GVSta.DeleteRow(bodovanje)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If bodovanje <> Integer.MinValue AndAlso bodovanje >= 0 Then
                ' The grid handle can differ from the table position when the view is sorted or
                ' grouped, so it is converted before newID goes into dtSta as well as the grid
                ' cell.
                bodovanjeDS = GVSta.GetDataSourceRowIndex(bodovanje)
                dtSta.Rows(bodovanjeDS)("RMS_ID") = newID
                GVSta.SetRowCellValue(bodovanje, colRMS_ID, newID)
            End If
        End If
    End Sub

#End Region

#Region "ClearAll"
    ''' <summary>
    ''' Resets every header input, including the unit code with its name label and the TKM field.
    ''' </summary>
    Private Sub ClearZaglavlje()

        txtBroj.Text = ""
        deDatum.EditValue = Nothing
        txtNapomena.Text = ""
        txtObrJed.Text = String.Empty
        lbnObrJed.Text = String.Empty
        txtTKM.Text = String.Empty

    End Sub


#End Region


End Class

