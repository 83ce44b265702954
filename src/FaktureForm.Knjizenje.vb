' Handles booking (posting) of the selected invoice headers and the related header-editing actions
' on the invoice form. Knjizi collects the IDs of the selected GVZag rows and hands them, with a
' table of every visible header row, to KnjizenjeRobnoForm. That dialog reports the booked rows
' back through RepopulateNakonKnjizenja, which removes them from the grid and restores focus and
' the detail grids. Grid layouts and window geometry are saved to and restored from XML files and
' per-user settings keyed as "UserID|FormName|SettingName". The header pickers (buyer, account,
' recipient, notes, reversal document) open modal lookup forms that fill fields through callbacks,
' and Validating handlers resolve typed codes.
Imports System
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.PivotGrid
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraRichEdit
Imports DevExpress.Utils.Menu
Imports DevExpress.LookAndFeel
Imports Microsoft.VisualBasic
Imports LineWin.FaktureForm
Imports DevExpress.XtraGrid.Views.Base


Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Starts booking only when online, the header grid has rows, the focused handle is a real data
    ''' or group row (not invalid, not the auto-filter row) and btnKnjizi is enabled; any failed
    ''' check silently does nothing except the offline warning.
    ''' </summary>
    Private Sub Knjizi()
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746))
            Exit Sub
        End If
        If Not GVZag.RowCount = 0 Then
            If Not (GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle) Then
                If btnKnjizi.Enabled Then
                    If gOnlineOffLine = OnlineOffLine.OnLine Then
                        ' When MoguLiDodatiRekord returns 1, a warning is shown and the whole
                        ' application is terminated, so nothing below runs.
                        If MoguLiDodatiRekord() = 1 Then
                            WarningMessage(LR(1010) & vbCrLf & LR(1011) & vbCrLf & vbCrLf & LR(735))
                            Windows.Forms.Application.Exit()
                            End
                        End If
                        Dim nizID As New List(Of String)
                        Dim i As Integer
                        ' godina ends up as the year of DATDOK on the last valid row visited,
                        ' because each row overwrites it; it keeps its starting value only when no
                        ' valid row was selected.
                        Dim godina As Int16 = 2013
                        Dim selectedRowHandles() As Integer
                        selectedRowHandles = GVZag.GetSelectedRows()
                        ' A selected group row contributes each of its direct child rows, so
                        ' selecting a group books everything under it; plain rows are added only
                        ' if their handle is valid.
                        For Each i In selectedRowHandles
                            If GVZag.IsGroupRow(i) Then
                                For j = 0 To GVZag.GetChildRowCount(i) - 1
                                    nizID.Add(CStr(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(i, j), colRMZ_ID)))
                                    godina = CShort(Year(CDate(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(i, j), colRMZ_DATDOK))))
                                Next j
                            Else
                                If GVZag.IsValidRowHandle(i) Then
                                    nizID.Add(CStr(GVZag.GetRowCellValue(i, colRMZ_ID)))
                                    godina = CShort(Year(CDate(GVZag.GetRowCellValue(i, colRMZ_DATDOK))))
                                End If
                            End If
                        Next i
                        ' The dialog is disposed when ShowDialog returns, so any booking result
                        ' must arrive through the callback set below while it is still open.
                        Using knjizenjeForm As New KnjizenjeRobnoForm()
                            knjizenjeForm.myPosiljalac = vrstaDokumenta
                            knjizenjeForm.mySkladiste = _Konto
                            knjizenjeForm.PrijedlogGodine = godina
                            knjizenjeForm.nizKnjizi = nizID.ToArray
                            ' The dialog gets every visible header row, not only the selected
                            ' ones, while nizKnjizi narrows the booking to the selected IDs.
                            knjizenjeForm.DTKnjizenja = PripremiDTKnjizenja()
                            ' RepopulateNakonKnjizenja receives the booked rows and removes them
                            ' from this grid.
                            knjizenjeForm.SetProknjizenoCallBack = New KnjizenjeDelegat(AddressOf RepopulateNakonKnjizenja)
                            knjizenjeForm.ShowDialog(Me)
                        End Using
                        ' BeginInvoke runs OsvjeziToDo on a thread-pool thread and does not wait,
                        ' so Knjizi returns before the to-do refresh finishes.
                        Dim mydel As New ToDoDelegat(AddressOf OsvjeziToDo)
                        mydel.BeginInvoke(Nothing, Nothing)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a detached table with one row per data row currently in GVZag, copying header fields
    ''' by column; group rows are skipped.
    ''' </summary>
    Private Function PripremiDTKnjizenja() As DataTable
        Dim DtLocal As New DataTable
        DtLocal.Columns.Add("ID", GetType(Integer))
        DtLocal.Columns.Add("DOK", GetType(String))
        DtLocal.Columns.Add("DATDOK", GetType(Date))
        DtLocal.Columns.Add("PARTNER", GetType(String))
        DtLocal.Columns.Add("PARTNERNAZIV", GetType(String))
        DtLocal.Columns.Add("SKLADISTE1", GetType(Int16))
        DtLocal.Columns.Add("SKLADISTE2", GetType(Int16))
        DtLocal.Columns.Add("OTACID_BF", GetType(String))
        DtLocal.Columns.Add("POS_KASA", GetType(Int16))

        ' Expanding every group first gives each data row a row handle between 0 and RowCount - 1,
        ' so the loop reaches rows hidden under collapsed groups; it also leaves the user's grid
        ' fully expanded.
        GVZag.ExpandAllGroups()
        For j As Integer = 0 To GVZag.RowCount - 1
            If (GVZag.IsGroupRow(j) = False AndAlso GVZag.IsValidRowHandle(j)) Then
                Dim dr As DataRow = DtLocal.NewRow
                dr.Item("ID") = GVZag.GetRowCellValue(j, colRMZ_ID)
                dr.Item("DOK") = GVZag.GetRowCellValue(j, colRMZ_DOK)
                dr.Item("DATDOK") = GVZag.GetRowCellValue(j, colRMZ_DATDOK)
                dr.Item("PARTNER") = GVZag.GetRowCellValue(j, colRMZ_PARTNER)
                dr.Item("PARTNERNAZIV") = GVZag.GetRowCellValue(j, colPARTNERNAZIV)
                dr.Item("SKLADISTE1") = GVZag.GetRowCellValue(j, colRMZ_SKLADISTE)
                ' The second warehouse column is always 0 here; only SKLADISTE1 is filled from the
                ' grid.
                dr.Item("SKLADISTE2") = 0
                dr.Item("OTACID_BF") = GVZag.GetRowCellValue(j, colRMZ_BF)
                dr.Item("POS_KASA") = GVZag.GetRowCellValue(j, colRMZ_POS_KASA)
                DtLocal.Rows.Add(dr)
            End If
        Next j
        ' AcceptChanges marks every row Unchanged, so the receiving form sees no pending Added
        ' rows.
        DtLocal.AcceptChanges()
        Return DtLocal
    End Function

    ''' <summary>
    ''' Same row walk as PripremiDTKnjizenja, with the extra OZNAKA column taken from
    ''' colRMZ_POS_SIFRAOSIGURANJA and VPV from colVPV.
    ''' </summary>
    Private Function PripremiDTZbirnoPrintanje() As DataTable
        Dim DtLocal As New DataTable
        DtLocal.Columns.Add("ID", GetType(Integer))
        DtLocal.Columns.Add("DOK", GetType(String))
        DtLocal.Columns.Add("DATDOK", GetType(Date))
        DtLocal.Columns.Add("PARTNER", GetType(String))
        DtLocal.Columns.Add("PARTNERNAZIV", GetType(String))
        DtLocal.Columns.Add("SKLADISTE1", GetType(Int16))
        DtLocal.Columns.Add("SKLADISTE2", GetType(Int16))
        DtLocal.Columns.Add("OTACID_BF", GetType(String))
        DtLocal.Columns.Add("POS_KASA", GetType(Int16))
        DtLocal.Columns.Add("OZNAKA", GetType(String))
        DtLocal.Columns.Add("VPV", GetType(Decimal))


        GVZag.ExpandAllGroups()
        For j As Integer = 0 To GVZag.RowCount - 1
            If (GVZag.IsGroupRow(j) = False AndAlso GVZag.IsValidRowHandle(j)) Then
                Dim dr As DataRow = DtLocal.NewRow
                dr.Item("ID") = GVZag.GetRowCellValue(j, colRMZ_ID)
                dr.Item("DOK") = GVZag.GetRowCellValue(j, colRMZ_DOK)
                dr.Item("DATDOK") = GVZag.GetRowCellValue(j, colRMZ_DATDOK)
                dr.Item("PARTNER") = GVZag.GetRowCellValue(j, colRMZ_PARTNER)
                dr.Item("PARTNERNAZIV") = GVZag.GetRowCellValue(j, colPARTNERNAZIV)
                dr.Item("SKLADISTE1") = GVZag.GetRowCellValue(j, colRMZ_SKLADISTE)
                dr.Item("SKLADISTE2") = 0
                dr.Item("OTACID_BF") = GVZag.GetRowCellValue(j, colRMZ_BF)
                dr.Item("POS_KASA") = GVZag.GetRowCellValue(j, colRMZ_POS_KASA)
                dr.Item("OZNAKA") = GVZag.GetRowCellValue(j, colRMZ_POS_SIFRAOSIGURANJA)
                dr.Item("VPV") = GVZag.GetRowCellValue(j, colVPV)
                DtLocal.Rows.Add(dr)
            End If
        Next j
        DtLocal.AcceptChanges()
        Return DtLocal
    End Function


    ''' <summary>
    ''' Booking callback: xDT holds the booked rows, matched to the grid by ID. After the matches
    ''' are deleted, xDT is cleared and disposed here, so the caller must not use it afterwards; an
    ''' empty xDT changes nothing.
    ''' </summary>
    Private Sub RepopulateNakonKnjizenja(xDT As DataTable)
        Dim i, j, k As Integer
        If Not xDT.Rows.Count = 0 Then
            ' isLoading stays true while rows are removed; handlers such as txtKontoPar_Validating
            ' check it and exit early.
            isLoading = True
            PopulateCboGodina()

            For i = 0 To xDT.Rows.Count - 1
                ' Scanning from the last handle down keeps deletions from shifting rows not yet
                ' checked. Example: with matches at handles 3 and 1, deleting 3 leaves handles 0
                ' to 2 unchanged, so 1 is still found.
                For j = GVZag.RowCount - 1 To 0 Step -1
                    If xDT.Rows(i).Item("ID") = GVZag.GetRowCellValue(j, colRMZ_ID) Then
                        ' k ends as the handle of the last row deleted (the lowest match of the
                        ' last ID in xDT), or 0 if nothing matched; it steers the refocus below.
                        k = j
                        GVZag.DeleteRow(j)
                    End If
                Next j
            Next i
            isLoading = False
            If Not xDT Is Nothing Then
                xDT.Clear()
                xDT.Dispose()
            End If
            GVZag.ClearSelection()
            ' With rows left and a valid focus, the row nearest the deleted position is selected;
            ' otherwise both detail grids are emptied.
            If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                ' When the focused handle is where the deleted row was, that row is reselected and
                ' its items and tax treatment reloaded explicitly.
                If k = GVZag.FocusedRowHandle Then
                    GVZag.SelectRow(k)
                    'ne treba mi populategridZag
                    PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                    PoreskiTretmanNaFakturi(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
                ElseIf k > GVZag.FocusedRowHandle Then
                    GVZag.SelectRow(GVZag.FocusedRowHandle)
                    PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                    PoreskiTretmanNaFakturi(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
                Else 'k<focusedROwhandle (manji ili jednak da bude sigruran)
                    ' When k is below the focused handle, focus is moved back to k instead of
                    ' reloading here.
                    GVZag.SelectRow(k)
                    GVZag.FocusedRowHandle = k
                End If
            Else
                ' No header row is left to show, so the item grids are unbound.
                GCSta.DataSource = Nothing
                GCSta2.DataSource = Nothing
            End If
            ButtonsEnabled("RepopulateNakonKnjizenja")
        End If
    End Sub

    ''' <summary>
    ''' Restores the saved header grid layout, window geometry, splitter and font size, then the
    ''' item grid and item layout files.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXMLFaz) Then
            ' ForceInitialize makes the grid create its columns before the layout XML is applied
            ' to them.
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)
            ' The first missing or bad setting throws and is swallowed, so every later setting in
            ' this block is left at its current value.
            Try
                Me.StartPosition = CInt(GetUser().UserSettings.Item(String.Format("{0}|{1}|StartUp", GetUser().UserID, Me.Name)).Value1)
                Me.ClientSize = New System.Drawing.Size(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Location").Value2)
                SCC.SplitterPosition = CInt(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|SplitterPosition").Value1)
                TrenutnaVelicinaFonta = CShort(GetUser().UserSettings(GetUser().UserID & "|" & Me.Name.ToString & "|Font").Value1)
            Catch ex As Exception

            End Try
            ' The item grid layout is restored only when the header layout file also exists,
            ' because this check sits inside that branch.
            If File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If

        End If
        ' The item layout is restored whenever its file exists, independent of the grid layout
        ' files.
        If File.Exists(putDoLayoutStavki) Then
            LayoutStavki.RestoreLayoutFromXml(putDoLayoutStavki)
        End If


    End Sub

    ''' <summary>
    ''' Writes the same files and setting keys that LoadUserSettings reads back.
    ''' </summary>
    Private Sub SaveUserSettings()
        ' Filters are cleared in the live grids before saving, so no column filter is stored in
        ' the layout XML.
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)
        ' The item layout is written only when bMijenjaoLayoutStavki shows it was changed; the
        ' flag is then reset.
        If bMijenjaoLayoutStavki Then
            LayoutStavki.SaveLayoutToXml(putDoLayoutStavki)
        End If
        bMijenjaoLayoutStavki = False
        'Velicina forme
        Dim UserSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "Size"
        UserSetting.Value1 = Me.ClientSize.Width
        UserSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(UserSetting, String.Format("{0}|{1}|Size", GetUser.UserID, Me.Name))

        'Movanje forme
        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "Location"
        UserSetting.Value1 = Me.Location.X
        UserSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(UserSetting, String.Format("{0}|{1}|Location", GetUser.UserID, Me.Name))

        'Startup
        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "StartUp"
        ' Saving Manual makes the restored StartPosition honour the saved Location on the next
        ' load.
        UserSetting.Value1 = FormStartPosition.Manual
        UserSetting.Value2 = FormStartPosition.Manual
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

        'Pozicija Splittera (Pozicije sirine kolona u masteru?)
        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "SplitterPosition"
        UserSetting.Value1 = SCC.SplitterPosition
        UserSetting.Value2 = 0
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition")

        'Promjenjivi font
        UserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSetting.SettingName = "Font"
        UserSetting.Value1 = TrenutnaVelicinaFonta
        UserSetting.Value2 = 0
        GetUser.UserSettings.Save(UserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Font")

    End Sub

    ''' <summary>
    ''' Deletes the three layout files, ignoring any file error, then closes the form.
    ''' </summary>
    Private Sub DeleteUserSettings()
        Try
            If File.Exists(putDoXMLFaz) Then
                File.Delete(putDoXMLFaz)
            End If
            If File.Exists(putDoXMLFas) Then
                File.Delete(putDoXMLFas)
            End If
            If File.Exists(putDoLayoutStavki) Then
                File.Delete(putDoLayoutStavki)
            End If
        Catch exc As Exception

        End Try
        Me.Close()
    End Sub

#Region "Zaglavlje fakture"


    ''' <summary>
    ''' Opens the partner picker; PartnerPuniCallBack fills the buyer field, and on OK the partner
    ''' is reloaded from txtKupac.Text to derive payment due date, unit, tenders and the buyer
    ''' account.
    ''' </summary>
    Private Sub lblKupac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKupac.Click
        Dim posao As Boolean = True
        Using ParForm As New PartneriForm(1)
            trenutnidelegatPartner = "Kupac"
            ParForm.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            ParForm.StartPosition = FormStartPosition.WindowsDefaultLocation
            If ParForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                cPartner = New classPartneri(txtKupac.Text)
            Else
                posao = False
            End If
            ParForm.Close()
        End Using
        If posao Then
            Dim datumDPO As Date
            ' The due date is the document date plus the partner's agreed days, e.g. 30 days gives
            ' document date + 30; with no agreed days, one of two company defaults is used,
            ' depending on the document type.
            If cPartner.DogovoreniDPO <> 0 Then
                datumDPO = DateAdd(DateInterval.Day, cPartner.DogovoreniDPO, CDate(deDatum.EditValue))
                txtDpoDani.Text = cPartner.DogovoreniDPO
            ElseIf vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
                datumDPO = DateAdd(DateInterval.Day, GetFirma.InicijalniDPO, CDate(deDatum.EditValue))
                txtDpoDani.Text = GetFirma.InicijalniDPO
            Else
                datumDPO = DateAdd(DateInterval.Day, GetFirma.InicijalniDPOPred, CDate(deDatum.EditValue))
                txtDpoDani.Text = GetFirma.InicijalniDPOPred
            End If
            deDPO.EditValue = FMDT(datumDPO, DateFormat.ShortDate)
            txtObrJed.Text = cPartner.ObrJed
            If Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                txtObrJed_Validating(txtObrJed, Nothing)
            End If
            If vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
                PopulateLookupTenderi(deDatum.EditValue, txtKupac.Text)
            End If

            ' The buyer account is picked by partner type ("254" or not) and by whether the
            ' partner's country equals the company's; tax treatment with tax is off only for a
            ' "254" partner from another country.
            If cPartner.TIP = "254" Then
                If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    bPoreskiTretmanSaPorezom = True
                    txtKontoPar.Text = GetFirma.KontoKupacBHPravno
                Else
                    bPoreskiTretmanSaPorezom = False
                    txtKontoPar.Text = GetFirma.KontoKupacSTPravno
                End If
            Else
                If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                    bPoreskiTretmanSaPorezom = True
                    txtKontoPar.Text = GetFirma.KontoKupacBHFizicko
                Else
                    bPoreskiTretmanSaPorezom = True
                    txtKontoPar.Text = GetFirma.KontoKupacSTFizicko
                End If
            End If
            ' An empty account shows a warning; otherwise the account is validated with a null
            ' event, so a cancelled lookup clears it without cancelling focus.
            If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
                WarningMessage(LR(1445))
                posao = False
            Else
                txtKontoPar_Validating(txtKontoPar, Nothing)
            End If
            classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.MaloprodajnoSkladiste)
            PrikaziPreostaloZaduzenjePartnera(cPartner.Sifra, cPartner.MaksimalniDug, cPartner.MaxDugTip, cPartner.Otisao)
        End If
        ' cPartner is disposed on both paths, so after this it holds a disposed object.
        cPartner.Dispose()
    End Sub

    Private Sub lblVozac_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVozac.Click
        Using VozForm As New FaktureVozaci
            VozForm.SetPartnerCallBack = New SetPartnerDelegat(AddressOf VozacCallBack)
            VozForm.ShowDialog(Me)
            VozForm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the chart of accounts by code with no preset value; KontoCallback receives the chosen
    ''' account.
    ''' </summary>
    Private Sub lblKontoPar_Click(sender As System.Object, e As System.EventArgs) Handles lblKontoPar.Click
        Using KontoForm As New KontniPlanForm
            trenutniDelegatKonta = "Konto"
            KontoForm.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
            KontoForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            KontoForm.PosiljalacVrijednost = ""
            KontoForm.ShowDialog(Me)
            KontoForm.Close()
        End Using
    End Sub


    ''' <summary>
    ''' Picks a recipient; on OK the partner is reloaded from txtPrimalac.Text and, when empty, the
    ''' buyer and possibly the unit are filled from it.
    ''' </summary>
    Private Sub lblPrimalac_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPrimalac.Click
        Dim posao As Boolean = True
        Using form As New PartneriForm(1)
            form.SetPrimalacCallBack = New SetPrimalacOpisDelegat(AddressOf PrimalacOpisCallBack)
            form.PosiljalacVrijednost = String.Empty
            If form.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                cPartner = New classPartneri(txtPrimalac.Text)
            Else
                posao = False
            End If
            form.Close()
        End Using
        If posao Then
            ' An empty name means the loaded partner had no data, so it is loaded again from the
            ' recipient field.
            If cPartner.Naziv = "" Then
                cPartner.Dispose()
                cPartner = New classPartneri(txtPrimalac.Text)
            End If
            ' Only when GL_PRO is positive and both buyer and account are empty, the buyer becomes
            ' the recipient's head office, falling back to the recipient itself.
            If GL_PRO > 0 AndAlso (String.IsNullOrWhiteSpace(txtKupac.Text) And String.IsNullOrWhiteSpace(txtKontoPar.Text)) Then
                txtKupac.Text = cPartner.CentralaKupca
                If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                    txtObrJed.Text = cPartner.ObrJed
                End If
                If String.IsNullOrWhiteSpace(txtKupac.Text) Then
                    txtKupac.Text = txtPrimalac.Text
                End If
                ' KupacLostFocus can replace cPartner, so the recipient instance is kept and put
                ' back; the Dispose below then releases the recipient.
                Dim cPartnerPrimaoca As classPartneri = cPartner
                KupacLostFocus(True, txtKupac)
                cPartner = cPartnerPrimaoca
            End If
        End If
        cPartner.Dispose()
    End Sub

    Private Sub lblObrJed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblObrJed.Click
        Using form As New ObrJedForm
            form.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            form.VrstaPoziva = VrstaPozivaEnum.Sifra
            form.PosiljalacVrijednost = ""
            form.ShowDialog(Me)
            form.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Right click opens the driver list to prefix a code to the note; left click opens stored
    ''' notes to append.
    ''' </summary>
    Private Sub lblNapomena_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblNapomena.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Using form As New FaktureVozaci
                form.SetPartnerCallBack = New SetPartnerDelegat(AddressOf OtpremacCallback)
                form.ShowDialog(Me)
                form.Close()
            End Using
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            Using form As New NapomeneForm
                form.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf NapomeneCallBack)
                form.VrstaPoziva = VrstaPozivaEnum.Sifra
                form.ShowDialog(Me)
                form.Close()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Appends the chosen note on a new line, or sets it when the note is empty.
    ''' </summary>
    Private Sub NapomeneCallBack(donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text &= vbCrLf & donesenaNapomena
        End If

    End Sub

    ''' <summary>
    ''' Prepends the code in brackets, e.g. code "12" and note "abc" give "[12] abc"; the name
    ''' argument is not used.
    ''' </summary>
    Private Sub OtpremacCallback(Sifra As String, naziv As String)
        Dim celija As String
        celija = txtNapomena.Text
        celija = "[" & Sifra & "] " & celija
        txtNapomena.Text = celija
    End Sub

    ''' <summary>
    ''' Lists documents available for reversal, filtered by this warehouse, the document date and
    ''' the buyer; StornoDokCallBack takes the choice.
    ''' </summary>
    Private Sub lblStornoDok_Click(sender As Object, e As System.EventArgs) Handles lblRF.Click
        Dim form As New FaktureSCHPregledForm
        form.mySkladiste = _Konto
        form.myNaDan = CDate(deDatum.EditValue)
        form.myPartnerSifra = txtKupac.Text
        form.myVrstaPregleda = FaktureSCHPregledForm.PregledEnum.ListaDokumenataZaStorno
        form.SetGenericCallBack = New SetCetiriStringaDelegat(AddressOf StornoDokCallBack)
        Using form
            form.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' A non-empty first value becomes the reference document and sets the invoice type combo to
    ''' index 2; an empty value changes nothing.
    ''' </summary>
    Private Sub StornoDokCallBack(str1 As String, str2 As String, str3 As String, str4 As String)
        If Not String.IsNullOrWhiteSpace(str1) Then
            txtRF.Text = str1
            ComboVrstaFakture.SelectedIndex = 2
        End If
    End Sub

    Private Sub txtBroj_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBroj.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Resolves a typed account code to its name, or opens the chart of accounts to search when the
    ''' code is unknown.
    ''' </summary>
    Private Sub txtKontoPar_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoPar.Validating
        If isLoading Then Exit Sub
        Dim txt As TextEdit = CType(sender, TextEdit)
        If txt.Text = "" Then
            lbnKontoPar.Text = ""
        Else
            cKonto = New classKonta(txt.Text)
            If cKonto.NazivKonta <> "" Then
                lbnKontoPar.Text = cKonto.NazivKonta
            Else
                Dim form As New KontniPlanForm
                trenutniDelegatKonta = "Konto"
                form.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
                ' A leading "-" makes the lookup search by name instead of by code.
                If txt.Text.StartsWith("-") Then
                    form.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    form.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                form.PosiljalacVrijednost = txt.Text
                If form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                Else
                    txt.Text = ""
                    lbnKontoPar.Text = ""
                    ' e is Nothing when called directly from lblKupac_Click, so a cancelled lookup
                    ' then clears the field without keeping focus.
                    If e IsNot Nothing Then e.Cancel = True
                End If
                form.Close()
                form.Dispose()
            End If
            cKonto.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Remembers the buyer on entry, so Validating runs the partner lookup only when the value was
    ''' changed.
    ''' </summary>
    Private Sub txtKupac_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKupac.GotFocus
        oldKupac = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Shows the warning text held in partnerPorukaUpozorenja for the current buyer.
    ''' </summary>
    Private Sub txtKupac_Validated(sender As Object, e As EventArgs) Handles txtKupac.Validated
        If CType(sender, TextEdit).Text <> String.Empty Then
            lblUpozorenje.Text = partnerPorukaUpozorenja
        End If
    End Sub

    Private Sub txtKupac_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKupac.Validating
        Dim txt As TextEdit = CType(sender, TextEdit)
        If txt.Text <> "" Then
            ' A failed lookup in KupacLostFocus cancels validation and keeps focus on the field.
            If oldKupac <> txt.Text Then
                If Not KupacLostFocus(False, txt) Then
                    e.Cancel = True
                End If
            End If
        Else
            ' Clearing the buyer resets every partner-derived value: name label, KIF and KUF
            ' books, warning text and partner type.
            lbnKupac.Text = ""
            partnerKnjigaKIF = 0
            partnerKnjigaKUF = 0
            partnerPorukaUpozorenja = ""
            PartnerTipPartnera = ""
        End If

    End Sub



#End Region

End Class
