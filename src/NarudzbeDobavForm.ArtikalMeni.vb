' Picks a purchase price for an entered article, recalculates the line amounts, loads a saved line
' back into the editors, saves and restores grid and window layout, fills lookups on background
' threads and links documents to header rows. PostaviStvariZaArtikal chooses the price from a
' discount policy, the supplier price list or a contract row, falling back to the article's NC.
' PreracunStavki then derives the KM price and both amounts from the currency price, the rate and
' the confirmed quantity. dtTenderi, puniCjenovnikDobavljacaDT and xDTGodine are filled by the
' callback methods, not by the methods that start the loads. Price selection therefore sees
' contract and price-list rows only after those callbacks have run. A linked document sets the DDC
' value and a DOCFLAG code on a header row, chosen by file extension.
Imports System.IO

Partial Public Class NarudzbeDobavForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Everything is derived from the currency price. Currency amount is confirmed × currency price
    ''' (FMDec, 2 places), KM price is currency price × rate (gNC places), and KM amount is that KM
    ''' price × confirmed. The order matters because the KM amount reads the KM price just written.
    ''' Example: confirmed 10, currency price 2.5 and rate 2 give a currency amount of 25, a KM
    ''' price of 5 and a KM amount of 50.
    ''' </summary>
    Private Sub PreracunStavki()
        ceIznosValuta.EditValue = FMDec(cePotvrdjeno.EditValue * ceCijenaValuta.EditValue, 2)
        ceCijenaKM.EditValue = FMDec(ceCijenaValuta.EditValue * ceKursValuta.EditValue, gNC)
        ceIznosKM.EditValue = FMDec(ceCijenaKM.EditValue * cePotvrdjeno.EditValue, 2)
    End Sub
    ''' <summary>
    ''' Writes the chosen price to the price editors and its source to lblNacinNC, and does nothing
    ''' unless bKompletIzmjene is True. With no contract on the focused header it applies the
    ''' discount policy, then the supplier price list. With a contract it uses the matching
    ''' dtTenderi row, or the same two steps when the article has no row. If both price editors are
    ''' still zero at the end, the article NC is used.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(Sifra As String, bKompletIzmjene As Boolean)
        If Not bKompletIzmjene Then Exit Sub
        'Treba napuniti cijene... 
        Dim bUgovoreneCijene As Boolean = False
        ' iPopustPolitika doubles as the loop index. After Exit For it holds the matching
        ' dtTenderi row, and it is read later only when bUgovoreneCijene is True. UGS_SIFRA is
        ' compared without regard to case.
        Dim iPopustPolitika As Integer = -1
        If dtTenderi.Rows.Count > 0 Then
            For iPopustPolitika = 0 To dtTenderi.Rows.Count - 1
                If CType(dtTenderi.Rows(iPopustPolitika)("UGS_SIFRA"), String).ToLower = Sifra.ToLower Then
                    bUgovoreneCijene = True
                    Exit For
                End If
            Next
        End If
        Dim Grupa As Integer = 0
        Dim PROIZVID, ART_NAZIV2, MAR_SIF, RANG As String : PROIZVID = String.Empty : ART_NAZIV2 = String.Empty : MAR_SIF = String.Empty : RANG = String.Empty
        Dim TIP_ART, TARIFA As String : TIP_ART = String.Empty : TARIFA = String.Empty
        Dim bDozvoljProdajuPreko8 As Boolean = True ' inicijalno je da za web prodaju ne treba staviti ogranicenje po AART_WEB_CIJ ...
        Dim _VPC, _MPC As Decimal
        ' When no article row is found, the locals keep their empty or zero defaults and
        ' bDozvoljProdajuPreko8 stays True, so the article is not blocked.
        Dim drArt As DataRow = ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)
        If drArt IsNot Nothing Then
            Dim ART_TROSARINA As Decimal = NullToNula(drArt("ART_TROSARINA"))
            Grupa = CInt(NullToNula(drArt("ART_GRUPA")))
            PROIZVID = NullToPrazno(drArt("ART_PROIZVID"))
            Dim ART_GARANCIJA = NullToPrazno(drArt("ART_GARANCIJA"))
            ART_NAZIV2 = NullToPrazno(drArt("ART_NAZIV2"))
            MAR_SIF = NullToPrazno(drArt("ART_MARKA"))
            RANG = NullToPrazno(drArt("ART_RANG"))
            TIP_ART = NullToNesto(drArt("ART_TARIFA"), "E")
            ' _NC is a form field: it is the base for the policy discount and the final fallback
            ' price below, and PripremiKlasu_UcitajStavku also overwrites it.
            _NC = CDec(drArt("SKC_NC"))
            _VPC = CDec(drArt("SKC_CIJENABEZ"))
            _MPC = CDec(drArt("SKC_CIJENASA"))
            Dim TAR_POSTO = NullToNula(drArt("TAR_POSTO"))
            Dim SKC_MINMARZA As Decimal = NullToNula(drArt("SKC_MINMARZA"))
            'Provjera licence web prodaje...
            Dim SKC_WEB_IDE As Boolean = CType(drArt("SKC_WEB_IDE"), Boolean)
            ' A False SKC_WEB_IDE blocks the article below: the code is cleared and the method
            ' exits before any price is set.
            bDozvoljProdajuPreko8 = SKC_WEB_IDE
        End If
        drArt = Nothing
        ' The second article name becomes the extra description only when the user has not typed
        ' one.
        If txtDodatniOpis.Text = "" Then txtDodatniOpis.Text = ART_NAZIV2
        'Upozorenje ako je artikal šperovan
        If Not bDozvoljProdajuPreko8 Then
            WarningMessage(LR(3251) & " (Šperovan)")
            txtSifra.Text = String.Empty
            ' The caption restored after clearing the code depends on whether codes are being
            ' entered by barcode.
            If bUnosPoBarkodu Then
                lblSifra.Text = LR(339)
            Else
                lblSifra.Text = LR(181)
            End If
            lbnSifra.Text = String.Empty
            Exit Sub
        End If

        'KupacTipPartnera??? Ovo runa politiku po zadnje poznatom DATUMU DOKUMENTA
        Dim DOK_DATUM As Date = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK) & " " & Hour(Now) & ":" & Minute(Now) & ":" & Second(Now)
        ' DOK_DATUM is the focused header's document date with the current clock time appended as
        ' text and converted back to a Date. A contract id of zero selects the no-contract path.
        If GVZag.GetFocusedRowCellValue(colRMZ_REAL_UGOVORID) = 0 Then
            Dim oPopust As New classPolitike.classPopust(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Sifra, DOK_DATUM, GVZag.GetFocusedRowCellValue(colTipPartnera), PROIZVID, MAR_SIF, Grupa.ToString, RANG, 1, _vrstaSkladista, _Konto, _NC, _VPC, _MPC)
            If oPopust.PopustUkupno > 0 Then
                ' PopustUkupno is multiplied straight into NC, so it acts as a fraction. Example:
                ' NC 100 and PopustUkupno 0.1 give tmpCijena 10 and a KM price of 90; at rate 2
                ' the currency price is 45. A zero rate copies the KM price instead of dividing.
                Dim tmpCijena As Decimal = 0 : tmpCijena = FMDec(_NC * oPopust.PopustUkupno, gNC)
                ceCijenaKM.EditValue = FMDec(_NC - tmpCijena, gZ)
                If ceKursValuta.EditValue <> 0D Then
                    ceCijenaValuta.EditValue = FMDec(ceCijenaKM.EditValue / ceKursValuta.EditValue, gNC)
                Else
                    ceCijenaValuta.EditValue = ceCijenaKM.EditValue
                End If
                lblNacinNC.Text = "Po politici dobavljača"
            End If
            oPopust.Dispose()
            'Cjenovnik dobavljaca...
            If puniCjenovnikDobavljacaDT IsNot Nothing Then
                ' Runs only once the price list cache is loaded. It filters that cache to this
                ' article and the focused header's partner. When several rows match, the last one
                ' in Dobavljac order wins, and any match overrides a policy price set just above.
                dvCjeneKodDobavljaca = New DataView(puniCjenovnikDobavljacaDT, "(CD_SIFRA='" & Sifra & "' AND CD_DOBAVLJAC = '" & GVZag.GetFocusedRowCellValue(colRMZ_PARTNER) & "')", "Dobavljac", DataViewRowState.CurrentRows)
                For i As Integer = 0 To dvCjeneKodDobavljaca.Count - 1
                    ceCijenaValuta.EditValue = FMDec(dvCjeneKodDobavljaca.Item(i)("CD_NC"), gZ)
                    lblNacinNC.Text = "Po cjenovniku dobavljača"
                Next
            End If

        Else 'ima ugovor 
            ' The contracted MPC is used with the ZENDELOR licence and the contracted VPC without it.
            ' Either way only the currency price is set.
            If bUgovoreneCijene Then
                If ImaLicencuZENDELOR() Then
                    ceCijenaValuta.EditValue = FMDec(dtTenderi.Rows(iPopustPolitika)("UGS_UGOVORENAMPC"), gZ)
                Else
                    ceCijenaValuta.EditValue = FMDec(dtTenderi.Rows(iPopustPolitika)("UGS_UGOVORENAVPC"), gZ)
                End If
                lblNacinNC.Text = "Iz Tendera/Ugovora"
            Else
                ' Po politici?
                Dim oPopust As New classPolitike.classPopust(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Sifra, DOK_DATUM, GVZag.GetFocusedRowCellValue(colTipPartnera), PROIZVID, MAR_SIF, Grupa.ToString, RANG, 1, _vrstaSkladista, _Konto, _NC, _VPC, _MPC)
                ' Same discount arithmetic as the no-contract branch, used when the contract has
                ' no row for this article.
                If oPopust.PopustUkupno > 0 Then
                    Dim tmpCijena As Decimal = 0 : tmpCijena = FMDec(_NC * oPopust.PopustUkupno, gNC)
                    ceCijenaKM.EditValue = FMDec(_NC - tmpCijena, gZ)
                    If ceKursValuta.EditValue <> 0D Then
                        ceCijenaValuta.EditValue = FMDec(ceCijenaKM.EditValue / ceKursValuta.EditValue, gNC)
                    Else
                        ceCijenaValuta.EditValue = ceCijenaKM.EditValue
                    End If
                    lblNacinNC.Text = "Po politici dobavljača"
                End If
                oPopust.Dispose()
                'Cjenovnik dobavljaca...
                If puniCjenovnikDobavljacaDT IsNot Nothing Then
                    ' Same price-list override as in the no-contract branch.
                    dvCjeneKodDobavljaca = New DataView(puniCjenovnikDobavljacaDT, "(CD_SIFRA='" & Sifra & "' AND CD_DOBAVLJAC = '" & GVZag.GetFocusedRowCellValue(colRMZ_PARTNER) & "')", "Dobavljac", DataViewRowState.CurrentRows)
                    For i As Integer = 0 To dvCjeneKodDobavljaca.Count - 1
                        ceCijenaValuta.EditValue = FMDec(dvCjeneKodDobavljaca.Item(i)("CD_NC"), gZ)
                        lblNacinNC.Text = "Po cjenovniku dobavljača"
                    Next
                End If
            End If

        End If

        'Provjera
        If ceCijenaValuta.EditValue = 0D AndAlso ceCijenaKM.EditValue = 0D Then
            ' The check above needs both editors at zero, so a price set in either editor skips
            ' this fallback. Here the KM price is the article NC and the currency price comes from
            ' dividing by the rate: NC 50 at rate 2 gives 25.
            ceCijenaKM.EditValue = FMDec(_NC, gNC)
            If ceKursValuta.EditValue <> 0D Then
                ceCijenaValuta.EditValue = FMDec(ceCijenaKM.EditValue / ceKursValuta.EditValue, gNC)
            Else
                ceCijenaValuta.EditValue = ceCijenaKM.EditValue
            End If
            lblNacinNC.Text = "Iz cjenovnika"
        End If
    End Sub
    Private Sub PreracunStavki(sender As Object)

    End Sub
    ''' <summary>
    ''' Nothing is restored unless the header layout file exists. ForceInitialize makes each grid
    ''' build its columns before the XML layout is applied. If a setting key is missing or a value
    ''' will not convert, the exception is swallowed and the remaining window settings are skipped,
    ''' but the item grid layout is still restored.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXMLFaz) Then
            'force xml
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)

            Try
                Me.StartPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
                SCC.SplitterPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition").Value1)
            Catch ex As Exception
            End Try

            If File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Column filters are cleared first so the saved layouts do not bring a filter back. Keys
    ''' follow UserID|form name|setting, the same keys LoadUserSettings reads. StartUp is stored as
    ''' 0, so on load StartPosition becomes FormStartPosition.Manual and the saved Location takes
    ''' effect.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        'glavni dio forme
        Dim aClassUserSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aClassUserSetting.SettingName = "Size"
        aClassUserSetting.Value1 = Me.ClientSize.Width
        aClassUserSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(aClassUserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")


        Dim aClassUserSetting2 As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aClassUserSetting2.SettingName = "Location"
        aClassUserSetting2.Value1 = Me.Location.X
        aClassUserSetting2.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(aClassUserSetting2, GetUser.UserID & "|" & Me.Name.ToString & "|Location")


        Dim aClassUserSetting3 As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aClassUserSetting3.SettingName = "StartUp"
        aClassUserSetting3.Value1 = CInt(0)
        aClassUserSetting3.Value2 = CInt(0)
        GetUser.UserSettings.Save(aClassUserSetting3, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

        Dim aClassUserSetting4 As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aClassUserSetting4.SettingName = "SplitterPosition"
        aClassUserSetting4.Value1 = CInt(SCC.SplitterPosition)
        aClassUserSetting4.Value2 = CInt(0)
        GetUser.UserSettings.Save(aClassUserSetting4, GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition")

    End Sub
    ''' <summary>
    ''' After this, LoadUserSettings finds no header layout file. Because everything there is gated
    ''' on that file, both grid layouts and the window settings fall back to their defaults.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXMLFaz) = True Then File.Delete(putDoXMLFaz)
        If File.Exists(putDoXMLFas) = True Then File.Delete(putDoXMLFas)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds xDTGodine with a single Dnevnik row and binds it at once, so the lookup works
    ''' before any years arrive. When online, a background thread loads the years and
    ''' DisplayDataGodine merges them into the same bound table. bDodaoGodineKol ensures the lookup
    ''' column is added only once, even if this method runs again.
    ''' </summary>
    Private Sub PopulateCboGodina()
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))
        Dim drDnevnik As DataRow = xDTGodine.NewRow() : drDnevnik("DD") = "Dnevnik" : drDnevnik("Naziv") = LR(2098)
        xDTGodine.Rows.Add(drDnevnik)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim aPopulateCboGodina As New classRMZag With {.ClientForm = Me, .P09_RMZ_VD = _vrstaDokumenta}
            aPopulateCboGodina.CallClientCallback = New PravilaIzvodaDelegat(AddressOf DisplayDataGodine)
            GodineThread = New Threading.Thread(AddressOf aPopulateCboGodina.PopulateCBOGodinaSamoGodine)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If
        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"
        If bDodaoGodineKol = False Then
            Dim col1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70) : cboGodina.Properties.Columns.Add(col1)
            bDodaoGodineKol = True
        End If
        cboGodina.EditValue = "Dnevnik"
    End Sub
    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        ' Set as the CallClientCallback of the year loader in PopulateCboGodina. Merge adds the
        ' loaded rows to the table already bound to cboGodina.
        xDTGodine.Merge(myDT)
    End Sub
    ''' <summary>
    ''' Copies the grid row at IndexReda into clSta and shows it in the editors. Entry-side fields
    ''' are zeroed. The currency price is RMS_NC divided by the rate currently in ceKursValuta, or
    ''' NC itself when that rate is zero. Margin and tax amounts are differences: IZLAZNV 80,
    ''' IZLAZVPV 100 and IZLAZMPV 117 give a margin of 20 and tax of 17.
    ''' </summary>
    Private Sub PripremiKlasu_UcitajStavku(IndexReda As Integer)
        Dim dr As DataRow = GVSta.GetDataRow(IndexReda)
        With clSta
            .P01_RMS_ID = staid
            .P02_RMZ_ID = zagid
            .P04_RMS_ULAZ = 0
            .P05_RMS_IZLAZ = CDec(dr("RMS_IZLAZ"))
            If ceKursValuta.EditValue <> 0D Then
                .P07_RMS_FC = FMDec(dr("RMS_NC") / ceKursValuta.EditValue, gNC)
            Else
                .P07_RMS_FC = CDec(dr("RMS_NC"))
            End If
            .P08_RMS_ZAVISNI_NIV = 0
            .P09_RMS_NC = CDec(dr("RMS_NC"))
            .P10_RMS_MARZA = CDec(dr("RMS_MARZA"))
            .P11_RMS_VPC = CDec(dr("RMS_VPC"))
            .P12_RMS_MPC = CDec(dr("RMS_MPC"))
            .P13_RMS_POPUSTPOS = 0
            .P14_RMS_POPUSTV = 0
            .P15_RMS_POPUSTRACUNICA = ""
            .P16_RMS_POPUSTOPIS = ""
            .P17_RMS_TARIFA = CStr(dr("RMS_TARIFA"))
            .P18_RMS_POREZPOS = CDec(myArtikalStruktura.PorezPos)
            .P19_RMS_POREZ = CDec(dr("RMS_POREZ"))
            .P20_RMS_ULAZNV = 0
            .P21_RMS_ULAZMARZAV = 0
            .P22_RMS_ULAZVPV = 0
            .P23_RMS_ULAZPOREZV = 0
            .P24_RMS_ULAZMPV = 0
            .P25_RMS_IZLAZNV = CDec(dr("RMS_IZLAZNV"))
            .P27_RMS_IZLAZVPV = CDec(dr("RMS_IZLAZVPV"))
            .P29_RMS_IZLAZMPV = CDec(dr("RMS_IZLAZMPV"))
            .P26_RMS_IZLAZMARZAV = .P27_RMS_IZLAZVPV - .P25_RMS_IZLAZNV
            .P28_RMS_IZLAZPOREZV = .P29_RMS_IZLAZMPV - .P27_RMS_IZLAZVPV
            .P33_RMS_DODATNIOPIS = NullToPrazno(dr("RMS_DODATNIOPIS"))
            .P34_RMS_POS_PRINTORDER = 0
            .P35_RMS_POS_UDIOZAVODA = CDec(dr("RMS_POS_UDIOZAVODA"))
            .P36_RMS_POS_DOKTOR = ""

            ceKolicina.EditValue = FMDec(.P35_RMS_POS_UDIOZAVODA, gK)
            cePotvrdjeno.EditValue = FMDec(.P05_RMS_IZLAZ, gK)
            ceReklamirano.EditValue = FMDec(.P08_RMS_ZAVISNI_NIV, gK)
            ceCijenaValuta.EditValue = FMDec(.P07_RMS_FC, gNC)
            ceCijenaKM.EditValue = FMDec(.P09_RMS_NC, gNC)
            txtDodatniOpis.Text = .P33_RMS_DODATNIOPIS

            ' The amounts are computed from the clSta values rather than read from the row, so
            ' they follow the recalculated currency price.
            ceIznosKM.EditValue = FMDec(.P05_RMS_IZLAZ * .P09_RMS_NC, 2)
            ceIznosValuta.EditValue = FMDec(.P05_RMS_IZLAZ * .P07_RMS_FC, 2)

            _NC = .P09_RMS_NC
            _Marza = .P10_RMS_MARZA
            ' _MarzaPos is the VPC markup over NC in percent, so NC 80 and VPC 100 give 25. When
            ' NC is zero it is set to 100 to avoid dividing by zero.
            If .P09_RMS_NC <> 0 Then
                _MarzaPos = FMDec(((.P11_RMS_VPC - .P09_RMS_NC) / .P09_RMS_NC) * 100, gZ + 1)
            Else
                _MarzaPos = FMDec(100, gZ + 1)
            End If
        End With
        GVSta.FocusedRowHandle = IndexReda
    End Sub
    Private Sub GCBar_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GCBar.DoubleClick
        ' Hit-testing at the current mouse position finds the bar-code row under the pointer.
        ' Non-data areas give negative row handles, and those are ignored.
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GVBarKodovi.CalcHitInfo((TryCast(sender, Control)).PointToClient(Control.MousePosition))
        'get to the grid row underneath the mouse pointer
        If info.RowHandle >= 0 Then
            Dim dr As DataRow = GVBarKodovi.GetDataRow(info.RowHandle)
            If dr IsNot Nothing Then PrenesiBarkodUNapomenu(CStr(dr("ART_BARKOD")), CStr(dr("ART_BARKODOPIS")))
        End If
    End Sub
    ''' <summary>
    ''' The barcode starts the extra description when it is blank, and otherwise goes on a new line.
    ''' A non-blank description is appended after the barcode, separated by a space.
    ''' </summary>
    Private Sub PrenesiBarkodUNapomenu(Barkod As String, Opis As String)
        If String.IsNullOrWhiteSpace(txtDodatniOpis.Text) Then
            txtDodatniOpis.Text = Barkod
        Else
            txtDodatniOpis.Text = txtDodatniOpis.Text & vbNewLine & Barkod
        End If
        If Not String.IsNullOrWhiteSpace(Opis) Then
            txtDodatniOpis.Text = txtDodatniOpis.Text & " " & Opis
        End If
    End Sub

    ''' <summary>
    ''' The old contract rows are cleared at once and reloaded on a background thread. Until
    ''' StavkeTenderaCallback replaces dtTenderi, PostaviStvariZaArtikal finds no contract prices.
    ''' </summary>
    Private Sub NapuniUgovorneStavke(zaTender As Integer)
        dtTenderi.Clear()
        clZag = New classRMZag(Me, "StavkeTendera", Me.Name)
        stavkeTenderaThread = New Threading.Thread(Sub() clZag.PopulateTenderiStavke2(zaTender))
        With stavkeTenderaThread
            .Name = "StavkeTendera"
            .IsBackground = True
        End With
        stavkeTenderaThread.Start()
    End Sub
    Friend Sub StavkeTenderaCallback(ByVal myDT As DataTable, ByVal msg As String)
        ' When there is a message, dtTenderi stays as the cleared table. Otherwise the loaded
        ' table replaces it.
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(msg)
        Else
            dtTenderi = myDT
        End If
    End Sub
    Private Sub PopulateCboStatusIsporuke()
        ' The first status is selected, so nizIsporukeStatus must not be empty.
        For Each SI As String In nizIsporukeStatus : cboStatusIsporuke.Properties.Items.Add(SI) : Next
        cboStatusIsporuke.SelectedIndex = 0
    End Sub
    Private Sub PopulateGridCjenovnikaDobavljaca(SamoZaDobavljaca As String) ' prazno znaci sve...
        ' The price list is fetched only while no cache exists. The progress indicator and
        ' hourglass stay on until PopulateGridCjenovnikaDobavljacaCallback runs.
        If puniCjenovnikDobavljacaDT Is Nothing Then
            ProgresStanjaCjen.Visible = True
            SetHourGlass(True)
            Dim tmp As New classCjenovnik(Me, "CjenovnikDobavljaca", Me.Name, 0)
            dobavGridThred = New Threading.Thread(
                Sub()
                    tmp.PopulateGridCjenDobav(SamoZaDobavljaca)
                End Sub)
            With dobavGridThred
                .IsBackground = True
                .Name = "CjenovnikDobavljaca"
            End With
            dobavGridThred.Start()

        End If
    End Sub
    Friend Sub PopulateGridCjenovnikaDobavljacaCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        ' A result is cached, keyed on CD_ID, only when sMsg is "%" and no cache exists yet. The
        ' progress indicator and cursor are reset in every case, which is why those lines sit
        ' outside the If.
        If puniCjenovnikDobavljacaDT Is Nothing AndAlso sMsg = "%" Then
            puniCjenovnikDobavljacaDT = myDT
            puniCjenovnikDobavljacaDT.PrimaryKey = New DataColumn() {puniCjenovnikDobavljacaDT.Columns("CD_ID")}
        End If
        'Ovo treba biti ovdje.
        ProgresStanjaCjen.Visible = False
        SetHourGlass(False)
    End Sub

    Private Sub ceKolicina_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ceKolicina.Validating

        Dim ceKol As DevExpress.XtraEditors.CalcEdit

        ceKol = CType(sender, DevExpress.XtraEditors.CalcEdit)
        ' A nonzero entry is converted from packages when chkKolicina is checked, and then the
        ' line is recalculated. The checkbox is cleared afterwards in every case, so package entry
        ' applies to a single value.
        If ceKol.EditValue <> 0 Then
            If chkKolicina.Checked Then
                ceKol.EditValue = classArtikal.VratiKolicinuPoPaketima(txtSifra.Text, ceKol.EditValue)
            End If
            PreracunStavki()
        End If
        chkKolicina.Checked = False
        lblKolicina.Text = LR(929, -1)
    End Sub

    Private Sub chkKolicina_CheckedChanged(sender As Object, e As EventArgs) Handles chkKolicina.CheckedChanged
        If chkKolicina.Checked() Then
            lblKolicina.Text = LR(2038)
        Else
            lblKolicina.Text = LR(929)
        End If
    End Sub

    ''' <summary>
    ''' A row with no linked document offers only new and template upload. A row with a document
    ''' offers only view and delete.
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
    ''' The stored DDC value is split at the first "/" into type and number. An empty result from
    ''' DeleteDocument counts as success and clears the link and flag on the row; any other result
    ''' leaves the row unchanged.
    ''' </summary>
    Private Sub cm_brisi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_Brisi.Click
        Dim myView As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GCZag.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim doc = CStr(myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DDC))

        If Not String.IsNullOrWhiteSpace(doc) Then
            Dim docnum As String
            Dim vrsta As String

            Dim index As Integer = doc.IndexOf("/")

            vrsta = doc.Substring(0, index)
            docnum = doc.Substring(index + 1)
            doc = String.Empty
            doc = classDocumentManager.DeleteDocument(vrsta, docnum)
            If String.IsNullOrWhiteSpace(doc) Then
                myView.SetRowCellValue(myView.FocusedRowHandle, colRMZ_DDC, String.Empty)
                myView.SetRowCellValue(myView.FocusedRowHandle, colDOCFLAG, 0)
            End If
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Exits for row id 0. Browse returns an empty value or one starting with "ERROR:" when nothing
    ''' should change. Otherwise the extension of the part before the first "|" picks DOCFLAG:
    ''' .doc/.docx 6, .xls/.xlsx 2, .pdf 4, .jpg/.png 3, .zip/.rar 7 and anything else 5.
    ''' UploadIztempCallback uses the same mapping.
    ''' </summary>
    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click

        Dim myView As DevExpress.XtraGrid.Views.Base.ColumnView
        myView = CType(GCZag.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)

        Dim MatID As Integer = CInt(myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_ID))
        Dim DocID As String = String.Empty
        Dim Opis As String = String.Empty

        'da ne ide na dupli enter  
        If MatID = 0 Then
            Exit Sub
        End If

        Opis = LR(81) & ": " & myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DOK) & " (" & myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DATDOK) & ")"
        Select Case _vrstaDokumenta

            Case VrsteDokumenata.VeleprodajnePrijenosnice
            Case VrsteDokumenata.MaloprodajnePrijenosnice
            Case VrsteDokumenata.ProizvodnePrijenosnice
        End Select

        DocID = classDocumentManager.Browse(2, MatID, Opis) 'šalje djelomicni opis a sifra dokumenta je sifra materijala
        If String.IsNullOrWhiteSpace(DocID) Then                                                             'no document selected
            Exit Sub
        End If

        If DocID.StartsWith("ERROR:") Then
            Exit Sub
        End If

        Dim dijeloviDocID As String()
        dijeloviDocID = DocID.Split("|")
        Dim doctype As String = System.IO.Path.GetExtension(dijeloviDocID(0).ToString)
        Select Case doctype


            Case ".doc", ".docx"
                myView.SetFocusedRowCellValue(colDOCFLAG, 6)
            Case ".xls", ".xlsx"
                myView.SetFocusedRowCellValue(colDOCFLAG, 2)
            Case ".pdf"
                myView.SetFocusedRowCellValue(colDOCFLAG, 4)
            Case ".jpg", ".png"
                myView.SetFocusedRowCellValue(colDOCFLAG, 3)
            Case ".zip", ".rar"
                myView.SetFocusedRowCellValue(colDOCFLAG, 7)
            Case Else
                myView.SetFocusedRowCellValue(colDOCFLAG, 5) 'other
        End Select
        myView.SetFocusedRowCellValue(colRMZ_DDC, dijeloviDocID(0).ToString)

    End Sub

    ''' <summary>
    ''' Opens the linked document only when the focused row has one.
    ''' </summary>
    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim SourceView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim docStr As String = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(docStr) Then
            classDocumentManager.Open(docStr)
        End If

    End Sub

    ''' <summary>
    ''' The caption changes only at length 0 or 1. A lone "-" gives one caption and any other single
    ''' character another. Clearing the field also clears the shown article name.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.EditValueChanged
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "-"
                    lblSifra.Text = LR(1118)
                Case Else
                    lblSifra.Text = LR(181)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181)
            lbnSifra.Text = String.Empty
        End If
    End Sub

    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        ' Keeps the code as it was when the field got focus. SelectAll is called late-bound on
        ' sender, so every control wired to these handlers must have that method.
        myOldSifra = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles ceCijenaKM.GotFocus, ceCijenaValuta.GotFocus, ceIznosKM.GotFocus, ceIznosValuta.GotFocus, cePotvrdjeno.GotFocus,
            txtNapomena.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub ceStavke_Validated(sender As Object, e As EventArgs) _
        Handles ceCijenaValuta.Validated, cePotvrdjeno.Validated
        ' The KM price and both amounts follow the currency price and the confirmed quantity.
        PreracunStavki()
    End Sub

    ''' <summary>
    ''' An empty code clears the shown name. A code found by classPartneri shows its name. An
    ''' unknown code opens the partner picker, which searches by name when the text starts with "-"
    ''' and writes its choice back through DobavljacCallback. Cancelling the picker clears the field
    ''' and sets e.Cancel, which keeps focus here.
    ''' </summary>
    Private Sub txtDobavljac_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtDobavljac.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            Me.lbnDobavljac.Text = ""
        Else
            Me.cPartner = New classPartneri(txt.Text)
            If Me.cPartner.Naziv <> "" Then
                Me.lbnDobavljac.Text = Me.cPartner.Naziv
            Else
                Dim fPar As New PartneriForm(1)
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf DobavljacCallback)
                fPar.PosiljalacVrijednost = txt.Text
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnDobavljac.Text = ""
                    e.Cancel = True
                End If
                fPar.Close()
            End If
            Me.cPartner.Dispose()
        End If
    End Sub

    Private Sub DobavljacCallback(ByVal sifra As String, ByVal Naziv As String)
        txtDobavljac.Text = sifra
        lbnDobavljac.Text = Naziv
    End Sub

    ''' <summary>
    ''' Works only for header rows with a nonzero id. The upload form gets a description made from
    ''' the document, date and partner, and reports the uploaded file through UploadIztempCallback.
    ''' </summary>
    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_newTemp.Click
        Dim frm As DocManUploadTempForm
        Dim SourceView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView

        Dim L_ID As Int32 = SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_ID)
        Dim l_DOC_NoviOpis As String = "D: " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DOK) &
                                        " " & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_DATDOK) &
                                        " (" & SourceView.GetRowCellValue(SourceView.FocusedRowHandle, colRMZ_PARTNER) & ")"
        Dim L_Prefix As String = String.Empty
        If L_ID <> 0 Then
            modPomocneFunkcije.SetHourGlass(True)
            frm = New DocManUploadTempForm() With {.NoviOpis = l_DOC_NoviOpis, .Vrsta = 2, .DocID = L_ID}
            frm.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
            frm.ShowDialog()
            frm.Dispose()
        End If
    End Sub

    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)
        Dim SourceView1 As DevExpress.XtraGrid.Views.Base.ColumnView = GVZag

        ' Searches the header grid by RMZ_ID from row 0. A negative result means the row was not
        ' found, and the grid is left unchanged. The flag codes match cm_new_Click.
        Dim RedniBroj As Int32 = SourceView1.LocateByValue(0, colRMZ_ID, CInt(zaID))
        Dim imeDoc As String = System.IO.Path.GetExtension(NoviDoc)
        If RedniBroj >= 0 Then
            Select Case imeDoc
                Case ".doc", ".docx"
                    SourceView1.SetRowCellValue(RedniBroj, colDOCFLAG, 6)
                Case ".xls", ".xlsx"
                    SourceView1.SetRowCellValue(RedniBroj, colDOCFLAG, 2)
                Case ".pdf"
                    SourceView1.SetRowCellValue(RedniBroj, colDOCFLAG, 4)
                Case ".jpg", ".png"
                    SourceView1.SetRowCellValue(RedniBroj, colDOCFLAG, 3)
                Case ".zip", ".rar"
                    SourceView1.SetRowCellValue(RedniBroj, colDOCFLAG, 7)
                Case Else
                    SourceView1.SetRowCellValue(RedniBroj, colDOCFLAG, 5)

            End Select
            SourceView1.SetRowCellValue(RedniBroj, colRMZ_DDC, NoviDoc)
        End If
    End Sub
End Class
